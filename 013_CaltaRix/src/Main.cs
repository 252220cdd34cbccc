using System;
using System.Collections.Generic;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using System.Activities.Validation;
using UiPath.Core;
using UiPath.Core.Activities;
using Microsoft.VisualBasic.Activities;
using UiPath.Python;
using UiPath.Python.Activities;
using System.Reflection;
using System.Linq.Expressions;
using System.Numerics;
using System.Collections;
using System.Xml;
using System.ComponentModel;
using System.Windows.Markup;
using System.Text;
using System.Diagnostics;
using UiPath.Shared.Activities;
using System.IO;
using System.Data;
using System.Runtime.CompilerServices;
// Ajout des espaces de nom
using System.Resources;

namespace CaltaRix
{
    [System.ComponentModel.Browsable(true)]
    [System.ComponentModel.Category("CaltaRix")]
    public class Main: System.Activities.Activity
    {
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager ("CaltaRix.Main", typeof(CaltaRix.Main).Assembly);
        #pragma warning disable 1591
        
        #pragma warning restore 1591


        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities.Debugger", "")]
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [System.Runtime.CompilerServices.CompilerGeneratedAttribute()]
        public Main()
        {
            ConstructorIdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string> ();
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new global::System.Collections.Generic.List<string> {
                "System.Activities",
                "System.Activities.Statements",
                "System.Activities.Expressions",
                "System.Activities.Validation",
                "System.Activities.XamlIntegration",
                "Microsoft.VisualBasic",
                "Microsoft.VisualBasic.Activities",
                "System",
                "System.Collections",
                "System.Collections.Generic",
                "System.Collections.ObjectModel",
                "System.Data",
                "System.Diagnostics",
                "System.Drawing",
                "System.IO",
                "System.Linq",
                "System.Net.Mail",
                "System.Xml",
                "System.Xml.Linq",
                "UiPath.Core",
                "UiPath.Core.Activities",
                "System.Windows.Markup",
                "GlobalVariablesNamespace",
                "GlobalConstantsNamespace",
                "UiPath.Python",
                "UiPath.Python.Activities",
                "UiPath.Shared.Activities",
                "System.Reflection",
                "System.Linq.Expressions",
                "System.Runtime.Serialization",
                "System.Numerics"
            });

            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new global::System.Collections.Generic.List<global::System.Activities.Expressions.AssemblyReference>(39) {
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("Microsoft.VisualBasic") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("mscorlib") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("PresentationCore") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("PresentationFramework") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Activities") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Core") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Data") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Data.Common") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Data.DataSetExtensions") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing.Common") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing.Primitives") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Linq") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Net.Mail") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ObjectModel") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Private.CoreLib") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Xaml") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Xml") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Xml.Linq") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("WindowsBase") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Studio.Constants") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Python") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Python.Activities") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.DispatchProxy") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.TypeExtensions") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.Metadata") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Console") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Security.Permissions") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Memory") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Private.Uri") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Private.ServiceModel") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Collections") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Collections.NonGeneric") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Linq.Expressions") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Private.DataContractSerialization") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Runtime.Numerics") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels") },
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities.Design") }
            });

            this.Implementation = GetImplementation;
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new global::Namespace_vq3xl93p31.Main_Expressions(this));}

        #pragma warning disable 1591

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities.Debugger", "")]
        private global::System.Activities.Activity GetImplementation()
        {
            this.IdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string> (ConstructorIdRefDictionary);
            global::System.Activities.Statements.Sequence var_Sequence_1 = new global::System.Activities.Statements.Sequence();
            global::System.Activities.Variable<int> var_nombre2_17 = new global::System.Activities.Variable<int>
            {
Name = "nombre2"
            };
            global::System.Activities.Variable<int> var_nombre1_18 = new global::System.Activities.Variable<int>
            {
Name = "nombre1"
            };
            global::System.Activities.Variable<string> var_listeChemins_19 = new global::System.Activities.Variable<string>
            {
Name = "listeChemins"
            };
            global::System.Activities.Variable<string> var_cheminScriptPython_20 = new global::System.Activities.Variable<string>
            {
Name = "cheminScriptPython"
            };
            global::System.Activities.Variable<string> var_racineApplicationsLocales_21 = new global::System.Activities.Variable<string>
            {
Name = "racineApplicationsLocales"
            };
            global::System.Activities.Variable<string> var_librairiePython312_22 = new global::System.Activities.Variable<string>
            {
Name = "librairiePython312"
            };
            global::System.Activities.Variable<string> var_environnementPython312_23 = new global::System.Activities.Variable<string>
            {
Name = "environnementPython312"
            };
            global::System.Activities.Variable<global::UiPath.Python.PythonObject> var_resultatPython_24 = new global::System.Activities.Variable<global::UiPath.Python.PythonObject>
            {
Name = "resultatPython"
            };
            global::System.Activities.Variable<int> var_addition_25 = new global::System.Activities.Variable<int>
            {
Name = "addition"
            };
            global::System.Activities.Variable<int> var_soustraction_26 = new global::System.Activities.Variable<int>
            {
Name = "soustraction"
            };
            global::System.Activities.Variable<global::UiPath.Python.PythonObject> var_Operations_27 = new global::System.Activities.Variable<global::UiPath.Python.PythonObject>
            {
Name = "Operations"
            };
            var_Sequence_1.Variables.Add(var_nombre2_17);
            var_Sequence_1.Variables.Add(var_nombre1_18);
            var_Sequence_1.Variables.Add(var_listeChemins_19);
            var_Sequence_1.Variables.Add(var_cheminScriptPython_20);
            var_Sequence_1.Variables.Add(var_racineApplicationsLocales_21);
            var_Sequence_1.Variables.Add(var_librairiePython312_22);
            var_Sequence_1.Variables.Add(var_environnementPython312_23);
            var_Sequence_1.Variables.Add(var_resultatPython_24);
            var_Sequence_1.Variables.Add(var_addition_25);
            var_Sequence_1.Variables.Add(var_soustraction_26);
            var_Sequence_1.Variables.Add(var_Operations_27);
            global::System.Activities.ActivityAction<object> var_ActivityAction_1_2 = new global::System.Activities.ActivityAction<object>();
            global::System.Activities.DelegateInArgument<object> var_DelegateInArgument_1_3 = new global::System.Activities.DelegateInArgument<object>();
            var_DelegateInArgument_1_3.Name = "PythonEngineSessionProperty";
            var_ActivityAction_1_2.Argument = var_DelegateInArgument_1_3;
            var_ActivityAction_1_2.DisplayName = "ActivityAction`1";
            
            global::System.Activities.Statements.Sequence var_Sequence_2 = new global::System.Activities.Statements.Sequence();
            global::UiPath.Python.Activities.LoadScript var_LoadScript_3 = new global::UiPath.Python.Activities.LoadScript
            {
                ScriptFile = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("cheminScriptPython & \"/Operations.py\""),
                Code = null,
            };
            global::System.Activities.OutArgument<global::UiPath.Python.PythonObject> var_OutArgument_1 = new global::System.Activities.OutArgument<global::UiPath.Python.PythonObject>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<global::UiPath.Python.PythonObject> var_VisualBasicReference_1 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<global::UiPath.Python.PythonObject>("Operations");
            var_VisualBasicReference_1.Result = null;
            var_VisualBasicReference_1.DisplayName = "VisualBasicReference<PythonObject>";
            var_OutArgument_1.Expression = var_VisualBasicReference_1;
            var_OutArgument_1.EvaluationOrder = -1;
            var_LoadScript_3.Result = var_OutArgument_1;
            var_LoadScript_3.DisplayName = "Chargement du script Python";
            var_Sequence_2.Activities.Add((global::System.Activities.Activity)Init(var_LoadScript_3, "LoadScript_1"));

            global::System.Activities.Statements.Sequence var_Sequence_3 = new global::System.Activities.Statements.Sequence();
            global::UiPath.Core.Activities.InputDialog var_InputDialog_1 = new global::UiPath.Core.Activities.InputDialog();
            global::System.Activities.InArgument<System.String> var_InArgument_1 = new global::System.Activities.InArgument<System.String>();
            global::System.Activities.Expressions.Literal<System.String> var_Literal_1 = new global::System.Activities.Expressions.Literal<System.String>
            {
                Value = "Premier nombre"
            };
            var_Literal_1.Result = null;
            var_Literal_1.DisplayName = "Literal<String>";
            var_InArgument_1.Expression = var_Literal_1;
            var_InArgument_1.EvaluationOrder = -1;
            global::System.Activities.InArgument<System.String> var_InArgument_2 = new global::System.Activities.InArgument<System.String>();
            global::System.Activities.Expressions.Literal<System.String> var_Literal_2 = new global::System.Activities.Expressions.Literal<System.String>
            {
                Value = "Premier nombre"
            };
            var_Literal_2.Result = null;
            var_Literal_2.DisplayName = "Literal<String>";
            var_InArgument_2.Expression = var_Literal_2;
            var_InArgument_2.EvaluationOrder = -1;
            var_InputDialog_1.Options = null;
            var_InputDialog_1.OptionsString = null;
            var_InputDialog_1.IsPassword = false;
            global::System.Activities.OutArgument<System.Int32> var_OutArgument_2 = new global::System.Activities.OutArgument<System.Int32>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32> var_VisualBasicReference_2 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>("nombre1");
            var_VisualBasicReference_2.Result = null;
            var_VisualBasicReference_2.DisplayName = "VisualBasicReference<Int32>";
            var_OutArgument_2.Expression = var_VisualBasicReference_2;
            var_OutArgument_2.EvaluationOrder = -1;
            var_InputDialog_1.Title = var_InArgument_1;
            var_InputDialog_1.Label = var_InArgument_2;
            var_InputDialog_1.Result = var_OutArgument_2;
            var_InputDialog_1.DisplayName = "Saisie du premier nombre";
            var_Sequence_3.Activities.Add((global::System.Activities.Activity)Init(var_InputDialog_1, "InputDialog_1"));

            global::UiPath.Core.Activities.InputDialog var_InputDialog_2 = new global::UiPath.Core.Activities.InputDialog();
            global::System.Activities.InArgument<System.String> var_InArgument_3 = new global::System.Activities.InArgument<System.String>();
            global::System.Activities.Expressions.Literal<System.String> var_Literal_3 = new global::System.Activities.Expressions.Literal<System.String>
            {
                Value = "Deuxième nombre"
            };
            var_Literal_3.Result = null;
            var_Literal_3.DisplayName = "Literal<String>";
            var_InArgument_3.Expression = var_Literal_3;
            var_InArgument_3.EvaluationOrder = -1;
            global::System.Activities.InArgument<System.String> var_InArgument_4 = new global::System.Activities.InArgument<System.String>();
            global::System.Activities.Expressions.Literal<System.String> var_Literal_4 = new global::System.Activities.Expressions.Literal<System.String>
            {
                Value = "Deuxième nombre"
            };
            var_Literal_4.Result = null;
            var_Literal_4.DisplayName = "Literal<String>";
            var_InArgument_4.Expression = var_Literal_4;
            var_InArgument_4.EvaluationOrder = -1;
            var_InputDialog_2.Options = null;
            var_InputDialog_2.OptionsString = null;
            var_InputDialog_2.IsPassword = false;
            global::System.Activities.OutArgument<System.Int32> var_OutArgument_3 = new global::System.Activities.OutArgument<System.Int32>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32> var_VisualBasicReference_3 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>("nombre2");
            var_VisualBasicReference_3.Result = null;
            var_VisualBasicReference_3.DisplayName = "VisualBasicReference<Int32>";
            var_OutArgument_3.Expression = var_VisualBasicReference_3;
            var_OutArgument_3.EvaluationOrder = -1;
            var_InputDialog_2.Title = var_InArgument_3;
            var_InputDialog_2.Label = var_InArgument_4;
            var_InputDialog_2.Result = var_OutArgument_3;
            var_InputDialog_2.DisplayName = "Saisie du deuxième nombre";
            var_Sequence_3.Activities.Add((global::System.Activities.Activity)Init(var_InputDialog_2, "InputDialog_2"));
            var_Sequence_3.DisplayName = "Saisie des deux valeurs";
            var_Sequence_2.Activities.Add((global::System.Activities.Activity)Init(var_Sequence_3, "Sequence_6"));

            global::System.Activities.Statements.Sequence var_Sequence_4 = new global::System.Activities.Statements.Sequence();
            global::UiPath.Python.Activities.InvokeMethod var_InvokeMethod_1 = new global::UiPath.Python.Activities.InvokeMethod
            {
                Instance = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject>("Operations"),
            };
            global::System.Activities.InArgument<System.String> var_InArgument_5 = new global::System.Activities.InArgument<System.String>();
            global::System.Activities.Expressions.Literal<System.String> var_Literal_5 = new global::System.Activities.Expressions.Literal<System.String>
            {
                Value = "addition"
            };
            var_Literal_5.Result = null;
            var_Literal_5.DisplayName = "Literal<String>";
            var_InArgument_5.Expression = var_Literal_5;
            var_InArgument_5.EvaluationOrder = -1;
            var_InvokeMethod_1.Name = var_InArgument_5;
            var_InvokeMethod_1.Parameters = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.Generic.IEnumerable<System.Object>>("new Object() {nombre1, nombre2}");
            global::System.Activities.OutArgument<UiPath.Python.PythonObject> var_OutArgument_4 = new global::System.Activities.OutArgument<UiPath.Python.PythonObject>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject> var_VisualBasicReference_4 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject>("resultatPython");
            var_VisualBasicReference_4.Result = null;
            var_VisualBasicReference_4.DisplayName = "VisualBasicReference<PythonObject>";
            var_OutArgument_4.Expression = var_VisualBasicReference_4;
            var_OutArgument_4.EvaluationOrder = -1;
            var_InvokeMethod_1.Result = var_OutArgument_4;
            var_InvokeMethod_1.DisplayName = "Appel de la méthode addition du script";
            var_Sequence_4.Activities.Add((global::System.Activities.Activity)Init(var_InvokeMethod_1, "InvokeMethod_1"));

            global::UiPath.Python.Activities.GetObject<System.Int32> var_GetObject_4 = new global::UiPath.Python.Activities.GetObject<System.Int32>
            {
                PythonObject = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject>("resultatPython"),
            };
            global::System.Activities.OutArgument<System.Int32> var_OutArgument_5 = new global::System.Activities.OutArgument<System.Int32>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32> var_VisualBasicReference_5 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>("addition");
            var_VisualBasicReference_5.Result = null;
            var_VisualBasicReference_5.DisplayName = "VisualBasicReference<Int32>";
            var_OutArgument_5.Expression = var_VisualBasicReference_5;
            var_OutArgument_5.EvaluationOrder = -1;
            var_GetObject_4.Result = var_OutArgument_5;
            var_GetObject_4.DisplayName = "Get Python Object";
            var_Sequence_4.Activities.Add((global::System.Activities.Activity)Init(var_GetObject_4, "GetObject`1_2"));

            global::UiPath.Core.Activities.MessageBox var_MessageBox_1 = new global::UiPath.Core.Activities.MessageBox
            {
                Text = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Addition : \" + addition.ToString"),
            };
            global::System.Activities.InArgument<System.TimeSpan> var_InArgument_6 = new global::System.Activities.InArgument<System.TimeSpan>();
            global::System.Activities.Expressions.Literal<System.TimeSpan> var_Literal_6 = new global::System.Activities.Expressions.Literal<System.TimeSpan>
            {
                Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")
            };
            var_Literal_6.Result = null;
            var_Literal_6.DisplayName = "Literal<TimeSpan>";
            var_InArgument_6.Expression = var_Literal_6;
            var_InArgument_6.EvaluationOrder = -1;
            var_MessageBox_1.AutoCloseAfter = var_InArgument_6;
            var_MessageBox_1.Buttons = null;
            var_MessageBox_1.Caption = null;
            var_MessageBox_1.TopMost = null;
            var_MessageBox_1.ChosenButton = null;
            var_MessageBox_1.DisplayName = "Affichage de l'addition";
            var_Sequence_4.Activities.Add((global::System.Activities.Activity)Init(var_MessageBox_1, "MessageBox_1"));
            var_Sequence_4.DisplayName = "Addition";
            var_Sequence_2.Activities.Add((global::System.Activities.Activity)Init(var_Sequence_4, "Sequence_4"));

            global::System.Activities.Statements.Sequence var_Sequence_5 = new global::System.Activities.Statements.Sequence();
            global::UiPath.Python.Activities.InvokeMethod var_InvokeMethod_2 = new global::UiPath.Python.Activities.InvokeMethod
            {
                Instance = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject>("Operations"),
            };
            global::System.Activities.InArgument<System.String> var_InArgument_7 = new global::System.Activities.InArgument<System.String>();
            global::System.Activities.Expressions.Literal<System.String> var_Literal_7 = new global::System.Activities.Expressions.Literal<System.String>
            {
                Value = "soustraction"
            };
            var_Literal_7.Result = null;
            var_Literal_7.DisplayName = "Literal<String>";
            var_InArgument_7.Expression = var_Literal_7;
            var_InArgument_7.EvaluationOrder = -1;
            var_InvokeMethod_2.Name = var_InArgument_7;
            var_InvokeMethod_2.Parameters = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.Generic.IEnumerable<System.Object>>("new Object() {nombre1, nombre2}");
            global::System.Activities.OutArgument<UiPath.Python.PythonObject> var_OutArgument_6 = new global::System.Activities.OutArgument<UiPath.Python.PythonObject>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject> var_VisualBasicReference_6 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject>("resultatPython");
            var_VisualBasicReference_6.Result = null;
            var_VisualBasicReference_6.DisplayName = "VisualBasicReference<PythonObject>";
            var_OutArgument_6.Expression = var_VisualBasicReference_6;
            var_OutArgument_6.EvaluationOrder = -1;
            var_InvokeMethod_2.Result = var_OutArgument_6;
            var_InvokeMethod_2.DisplayName = "Appel de la méthode soustraction du script";
            var_Sequence_5.Activities.Add((global::System.Activities.Activity)Init(var_InvokeMethod_2, "InvokeMethod_2"));

            global::UiPath.Python.Activities.GetObject<System.Int32> var_GetObject_5 = new global::UiPath.Python.Activities.GetObject<System.Int32>
            {
                PythonObject = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject>("resultatPython"),
            };
            global::System.Activities.OutArgument<System.Int32> var_OutArgument_7 = new global::System.Activities.OutArgument<System.Int32>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32> var_VisualBasicReference_7 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>("soustraction");
            var_VisualBasicReference_7.Result = null;
            var_VisualBasicReference_7.DisplayName = "VisualBasicReference<Int32>";
            var_OutArgument_7.Expression = var_VisualBasicReference_7;
            var_OutArgument_7.EvaluationOrder = -1;
            var_GetObject_5.Result = var_OutArgument_7;
            var_GetObject_5.DisplayName = "Get Python Object";
            var_Sequence_5.Activities.Add((global::System.Activities.Activity)Init(var_GetObject_5, "GetObject`1_3"));

            global::UiPath.Core.Activities.MessageBox var_MessageBox_2 = new global::UiPath.Core.Activities.MessageBox
            {
                Text = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Soustraction : \" + soustraction.ToString"),
            };
            global::System.Activities.InArgument<System.TimeSpan> var_InArgument_8 = new global::System.Activities.InArgument<System.TimeSpan>();
            global::System.Activities.Expressions.Literal<System.TimeSpan> var_Literal_8 = new global::System.Activities.Expressions.Literal<System.TimeSpan>
            {
                Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")
            };
            var_Literal_8.Result = null;
            var_Literal_8.DisplayName = "Literal<TimeSpan>";
            var_InArgument_8.Expression = var_Literal_8;
            var_InArgument_8.EvaluationOrder = -1;
            var_MessageBox_2.AutoCloseAfter = var_InArgument_8;
            var_MessageBox_2.Buttons = null;
            var_MessageBox_2.Caption = null;
            var_MessageBox_2.TopMost = null;
            var_MessageBox_2.ChosenButton = null;
            var_MessageBox_2.DisplayName = "Affichage de la soustraction";
            var_Sequence_5.Activities.Add((global::System.Activities.Activity)Init(var_MessageBox_2, "MessageBox_7"));
            var_Sequence_5.DisplayName = "Soustraction";
            var_Sequence_2.Activities.Add((global::System.Activities.Activity)Init(var_Sequence_5, "Sequence_5"));
            var_Sequence_2.DisplayName = "Traitement";
            var_ActivityAction_1_2.Handler = (global::System.Activities.Activity)Init(var_Sequence_2, "Sequence_3");

            global::UiPath.Core.Activities.MultipleAssign var_MultipleAssign_1 = new global::UiPath.Core.Activities.MultipleAssign();
            global::System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation> var_AssignOperations_1 = new global::System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation>();
            global::UiPath.Core.Activities.AssignOperation var_AssignOperation_1 = new global::UiPath.Core.Activities.AssignOperation
            {
                Value = new global::System.Activities.InArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv22"))),
            };
            global::System.Activities.OutArgument<System.String> var_OutArgument_9 = new global::System.Activities.OutArgument<System.String>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> var_VisualBasicReference_8 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("racineApplicationsLocales");
            var_VisualBasicReference_8.Result = null;
            var_VisualBasicReference_8.DisplayName = "VisualBasicReference<String>";
            var_OutArgument_9.Expression = var_VisualBasicReference_8;
            var_OutArgument_9.EvaluationOrder = -1;
            var_AssignOperation_1.To = var_OutArgument_9;
            var_AssignOperation_1.DisplayName = null;
            var_AssignOperations_1.Add((global::UiPath.Core.Activities.AssignOperation)Init(var_AssignOperation_1, "AssignOperation_1"));
            
            global::UiPath.Core.Activities.AssignOperation var_AssignOperation_2 = new global::UiPath.Core.Activities.AssignOperation
            {
                Value = new global::System.Activities.InArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv24")))
            };
            global::System.Activities.OutArgument<System.String> var_OutArgument_10 = new global::System.Activities.OutArgument<System.String>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> var_VisualBasicReference_9 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("environnementPython312");
            var_VisualBasicReference_9.Result = null;
            var_VisualBasicReference_9.DisplayName = "VisualBasicReference<String>";
            var_OutArgument_10.Expression = var_VisualBasicReference_9;
            var_OutArgument_10.EvaluationOrder = -1;
            var_AssignOperation_2.To = var_OutArgument_10;
            var_AssignOperation_2.DisplayName = null;
            var_AssignOperations_1.Add((global::UiPath.Core.Activities.AssignOperation)Init(var_AssignOperation_2, "AssignOperation_2"));
            
            
            global::UiPath.Core.Activities.AssignOperation var_AssignOperation_3 = new global::UiPath.Core.Activities.AssignOperation
            {
                Value = new global::System.Activities.InArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv25")))
            };
            global::System.Activities.OutArgument<System.String> var_OutArgument_11 = new global::System.Activities.OutArgument<System.String>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> var_VisualBasicReference_10 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("librairiePython312");
            var_VisualBasicReference_10.Result = null;
            var_VisualBasicReference_10.DisplayName = "VisualBasicReference<String>";
            var_OutArgument_11.Expression = var_VisualBasicReference_10;
            var_OutArgument_11.EvaluationOrder = -1;
            var_AssignOperation_3.To = var_OutArgument_11;
            var_AssignOperation_3.DisplayName = null;
            var_AssignOperations_1.Add((global::UiPath.Core.Activities.AssignOperation)Init(var_AssignOperation_3, "AssignOperation_3"));
            
            global::UiPath.Core.Activities.AssignOperation var_AssignOperation_4 = new global::UiPath.Core.Activities.AssignOperation();
            global::System.Activities.InArgument<System.String> var_InArgument_9 = new global::System.Activities.InArgument<System.String>();
            global::System.Activities.Expressions.Literal<System.String> var_Literal_9 = new global::System.Activities.Expressions.Literal<System.String>
            {
                Value = _rm.GetString("rv26")
            };
            var_Literal_9.Result = null;
            var_Literal_9.DisplayName = "Literal<String>";
            var_InArgument_9.Expression = var_Literal_9;
            var_InArgument_9.EvaluationOrder = -1;
            var_AssignOperation_4.Value = var_InArgument_9;
            global::System.Activities.OutArgument<System.String> var_OutArgument_12 = new global::System.Activities.OutArgument<System.String>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> var_VisualBasicReference_11 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("cheminScriptPython");
            var_VisualBasicReference_11.Result = null;
            var_VisualBasicReference_11.DisplayName = "VisualBasicReference<String>";
            var_OutArgument_12.Expression = var_VisualBasicReference_11;
            var_OutArgument_12.EvaluationOrder = -1;
            var_AssignOperation_4.To = var_OutArgument_12;
            var_AssignOperation_4.DisplayName = null;
            var_AssignOperations_1.Add((global::UiPath.Core.Activities.AssignOperation)Init(var_AssignOperation_4, "AssignOperation_4"));
            var_MultipleAssign_1.AssignOperations = var_AssignOperations_1;
            var_MultipleAssign_1.DisplayName = _rm.GetString("rv28");
            var_Sequence_1.Activities.Add((global::System.Activities.Activity)Init(var_MultipleAssign_1, "MultipleAssign_1"));

            global::System.Activities.Statements.Assign var_Assign_1 = new global::System.Activities.Statements.Assign();
            global::System.Activities.OutArgument<System.String> var_OutArgument_8 = new global::System.Activities.OutArgument<System.String>();
            global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> var_VisualBasicReference_12 = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("listeChemins");
            var_VisualBasicReference_12.Result = null;
            var_VisualBasicReference_12.DisplayName = "VisualBasicReference<String>";
            var_OutArgument_8.Expression = var_VisualBasicReference_12;
            var_OutArgument_8.EvaluationOrder = -1;
            var_Assign_1.To = var_OutArgument_8;
            var_Assign_1.Value = new global::System.Activities.InArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv29")));
            var_Assign_1.DisplayName = "Concaténation de la liste des chemins";
            var_Sequence_1.Activities.Add((global::System.Activities.Activity)Init(var_Assign_1, "Assign_1"));

            global::UiPath.Core.Activities.MessageBox var_MessageBox_3 = new global::UiPath.Core.Activities.MessageBox
            {
                Text = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<object>("listeChemins"),
            };
            global::System.Activities.InArgument<System.TimeSpan> var_InArgument_10 = new global::System.Activities.InArgument<System.TimeSpan>();
            global::System.Activities.Expressions.Literal<System.TimeSpan> var_Literal_10 = new global::System.Activities.Expressions.Literal<System.TimeSpan>
            {
                Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")
            };
            var_Literal_10.Result = null;
            var_Literal_10.DisplayName = "Literal<TimeSpan>";
            var_InArgument_10.Expression = var_Literal_10;
            var_InArgument_10.EvaluationOrder = -1;
            var_MessageBox_3.AutoCloseAfter = var_InArgument_10;
            var_MessageBox_3.Buttons = null;
            var_MessageBox_3.Caption = null;
            var_MessageBox_3.TopMost = null;
            var_MessageBox_3.ChosenButton = null;
            var_MessageBox_3.DisplayName = "Affichage de la liste des chemins";
            var_Sequence_1.Activities.Add((global::System.Activities.Activity)Init(var_MessageBox_3, "MessageBox_6"));
            
            global::UiPath.Python.Activities.PythonScope var_PythonScope_1 = new global::UiPath.Python.Activities.PythonScope
            {
                Version = global::UiPath.Python.Version.Default,
                Path = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("environnementPython312"),
                LibraryPath = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("librairiePython312"),
                TargetPlatform = global::UiPath.Python.TargetPlatform.x64,
                WorkingFolder = null,
                OperationTimeout = null,
                Body = var_ActivityAction_1_2,
                ShowConsole = false,
                Isolated = true,
                DisplayName = "Python Scope",
            };
            var_Sequence_1.Activities.Add((global::System.Activities.Activity)Init(var_PythonScope_1, "PythonScope_1"));
            var_Sequence_1.DisplayName = "Main Sequence";

            return (global::System.Activities.Activity)Init(var_Sequence_1, "Sequence_1");
        }
        #pragma warning restore 1591

        #pragma warning disable 1591

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities.Debugger", "")]
        [global::System.Runtime.CompilerServices.CompilerGeneratedAttribute()]
        internal global::System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {get; set;}
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities.Debugger", "")]
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        #pragma warning restore 1591

        #pragma warning disable 1591

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities.Debugger", "")]
        [global::System.Runtime.CompilerServices.CompilerGeneratedAttribute()]
        internal global::System.Collections.Generic.Dictionary<object, string> IdRefDictionary {get; set;}
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities.Debugger", "")]
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }

        #pragma warning restore 1591
    }
}
