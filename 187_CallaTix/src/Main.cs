/*
 * Defines a workflow activity whose body is a three-step sequence: it fills a DataTable from a
 * layout description held in resources, passes that table to a block of VB.NET code run through
 * UiPath's InvokeCode, and shows the integer that code returns in a message box. The constructor
 * sets up the namespaces, assembly references and compiled-expression root that the VB expressions
 * need. It then hands GetImplementation to the runtime as the body factory. Each call of
 * GetImplementation builds a fresh activity tree and records every node with its id string through
 * Init, in a dictionary reset at the start of that call.
 */
using System;
using System.Activities.Expressions;
using System.Data;
using UiPath.Core;
using UiPath.Core.Activities;


namespace CallaTix
{
    /// <summary>
    /// Marks the activity as visible in designer tooling and groups it under the given category
    /// name.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("JALRALOR UiPath_Intégration_code_VB_Net")]
    public class Main : System.Activities.Activity
    {
        public Main()
        {
            // Starts empty, and GetImplementation copies it on each build, so anything placed here
            // becomes the base of every tree's id map.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();

            // The namespace list lets the VB expression texts, such as the sommeCA.ToString
            // concatenation, use type names without full qualification.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[]
            {
                "GlobalConstantsNamespace", "GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities",
                "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements",
                "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic",
                "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq",
                "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "System.Xml.Serialization",
                "UiPath.Core", "UiPath.Core.Activities", "System.ComponentModel", "System.Runtime.Serialization"
            });

            // Each simple name becomes an AssemblyReference in the loop below, and together these
            // are the assemblies searched when expression types are resolved.
            string[] referenceNames = new string[]
            {
                "Microsoft.VisualBasic", "mscorlib", "PresentationCore", "PresentationFramework", "System", "System.Activities",
                "System.Collections", "System.ComponentModel", "System.ComponentModel.Primitives", "System.ComponentModel.TypeConverter",
                "System.Core", "System.Data", "System.Data.Common", "System.Drawing", "System.Linq", "System.ObjectModel",
                "System.Private.CoreLib", "System.ServiceModel", "System.Xaml", "System.Xml", "System.Xml.Linq",
                "UiPath.System.Activities", "UiPath.Workflow", "WindowsBase", "UiPath.Studio.Constants",
                "System.ComponentModel.EventBasedAsync", "System.Private.ServiceModel", "System.Private.DataContractSerialization",
                "System.Runtime.Serialization.Formatters", "System.Runtime.Serialization.Primitives"
            };
            System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference> references = new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>();
            foreach (string referenceName in referenceNames)
            {
                references.Add(new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName(referenceName) });
            }
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, references);

            // The runtime calls this delegate when it needs the body, so the tree is not built
            // here in the constructor. By then rm is already set, because field initializers run
            // before the constructor body.
            Implementation = new System.Func<System.Activities.Activity>(GetImplementation);

            // Expressions in the tree are evaluated through this Main_Expressions instance, which
            // is constructed with a reference to this activity.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_dq3fvbnm9t.Main_Expressions(this));
        }

        private System.Activities.Activity GetImplementation()
        {
            // Taking a new copy for each build keeps ids from an earlier tree out of this one;
            // without it, Init would keep adding to the same dictionary across builds.
            IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);

            // Data moves between the steps through variables: BuildDataTable writes
            // dataTableVentes, InvokeCode reads it as rsVentes and writes its sommeVentes result
            // into sommeCA, and the message box reads sommeCA. The steps run in the listed order,
            // so moving the message box first would show 0, the int default.
            return Init(new System.Activities.Statements.Sequence()
            {
                Variables =
                {
                    new System.Activities.Variable<System.Data.DataTable>()
                    {
                        // Both variables are scoped to this sequence and hold their defaults, null
                        // and 0, until the first two steps assign them. InvokeCode exposes them to
                        // its code text only under the argument names rsVentes and sommeVentes.
                        Name = "dataTableVentes",
                        Modifiers = System.Activities.VariableModifiers.None
                    },
                    new System.Activities.Variable<int>()
                    {
                        Name = "sommeCA",
                        Modifiers = System.Activities.VariableModifiers.None
                    }
                },
                Activities =
                {
                    Init(new UiPath.Core.Activities.BuildDataTable()
                    {
                        TableInfo = rm.GetString("rv4"),
                        DataTable = new System.Activities.OutArgument<System.Data.DataTable>()
                        {
                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>()
                            {
                                ExpressionText = "dataTableVentes",
                                Result = null,
                                DisplayName = "VisualBasicReference<DataTable>"
                            },
                            EvaluationOrder = -1
                        },
                        DisplayName = rm.GetString("rv6")
                    }, "BuildDataTable_1"),
                    Init(new UiPath.Core.Activities.InvokeCode()
                    {
                        Code = rm.GetString("rv7"),
                        ContinueOnError = null,
                        Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>()
                        {
                            { "rsVentes", new System.Activities.InArgument<System.Data.DataTable>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableVentes"), } },
                            { "sommeVentes", new System.Activities.OutArgument<int>()
                            {
                                Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>()
                                {
                                    ExpressionText = "sommeCA",
                                    Result = null,
                                    DisplayName = "VisualBasicReference<Int32>"
                                },
                                EvaluationOrder = -1
                            } }
                        },
                        Language = UiPath.Core.Activities.NetLanguage.VBNet,
                        DisplayName = "Code VB .NET"
                    }, "InvokeCode_1"),
                    Init(new UiPath.Core.Activities.MessageBox()
                    {
                        Text = new System.Activities.InArgument<object>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Somme des CA : \" + sommeCA.ToString"), },
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() { Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"), Result = null, DisplayName = "Literal<TimeSpan>" }, EvaluationOrder = -1 },
                        Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>() { Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.Ok, Result = null, DisplayName = "Literal<ButtonOptions>" }, EvaluationOrder = -1 },
                        Caption = null,
                        TopMost = new System.Activities.InArgument<bool>() { Expression = new System.Activities.Expressions.Literal<bool>() { Value = true, Result = null, DisplayName = "Literal<Boolean>" }, EvaluationOrder = -1 },
                        ChosenButton = null,
                        DisplayName = "Affichage de la somme des CA"
                    }, "MessageBox_1")
                },
                DisplayName = "Intégration d'un code VB .NET"
            }, "Sequence_1");
        }

        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Holds node-to-id pairs for the most recently built tree; Init fills it and
        /// GetImplementation replaces it.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Registers a node under its id and returns that same node, so construction and
        /// registration fit inline inside the object initializers.
        /// </summary>
        private T Init<T>(T node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node object is registered twice
            // in one build, while duplicate id strings are not checked at all.
            IdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Table layout and code text are read from the CallaTix.Main resources at build time; a
        /// missing key makes GetString return null.
        /// </summary>
        System.Resources.ResourceManager rm = new System.Resources.ResourceManager("CallaTix.Main", typeof(Main).Assembly);
    }
}
