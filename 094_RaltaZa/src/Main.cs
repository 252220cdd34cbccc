/*
 * Builds a Windows Workflow flowchart that reads a year and a day number n, then walks the
 * day-count table nbj_mois to find which entry holds day n and the day's position inside that
 * entry. The constructor registers the namespaces and assembly references used by the Visual Basic
 * expressions, then sets GetImplementation as the activity's implementation. GetImplementation
 * declares seven flowchart variables, wraps each step in a FlowStep, links the steps into one
 * chain and returns the Flowchart. Every node it builds goes through Init, which records the node
 * with an id string in IdRefDictionary; that dictionary is seeded from ConstructorIdRefDictionary.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using System.Net.Mail;
using System.Windows.Markup;
using System.Xml;
using Microsoft.VisualBasic.Activities;
using Microsoft.VisualBasic.CompilerServices;
using UiPath.Core;
using UiPath.Core.Activities;
namespace RaltaZa
{
    /// <summary>
    /// Composite activity whose body is not defined here: the body is built by GetImplementation,
    /// which the constructor sets as the Implementation delegate. The two attributes make the
    /// activity browsable and place it under the "RaltaZa" category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("RaltaZa")]
    public class Main : System.Activities.Activity
    {
		/// <summary>
		/// Looks up strings by name in the "RaltaZa.Main" resources of this assembly.
		/// GetImplementation reads three of them, and each becomes the text of a Visual Basic
		/// expression: the two array initialisers and the message box text.
		/// </summary>
		private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("RaltaZa.Main", typeof(Main).Assembly);

        /// <summary>
        /// The order matters here. The dictionary has to exist before GetImplementation runs,
        /// because GetImplementation copies it. The namespaces and references have to be registered
        /// so that the Visual Basic expression texts can be resolved.
        /// </summary>
        public Main() {
			ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
			// These imports apply to every Visual Basic expression in the tree, such as "annee mod
			// 4 = 0" and "cumul +nbj_mois(i)". The namespace names must match the ones the
			// expressions use.
			System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<System.String> { "GlobalConstantsNamespace", "GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "Microsoft.VisualBasic.CompilerServices", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities" });
			// These are the assemblies the expression compiler may bind against. If an assembly
			// that an expression needs is removed, the expressions that use its types will not
			// resolve.
			System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference> {new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") }});
			// Only the method is stored here, not a tree. The workflow runtime calls it when it
			// needs the body, so every call builds a fresh set of activity objects.
			Implementation = GetImplementation;
			// Registers a Main_Expressions instance, given this activity, as the
			// compiled-expression root for the implementation.
			System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Main_Expressions(this));
        }
        
		/// <summary>
		/// Builds the whole body and returns it as a Flowchart. The nodes are created first and
		/// linked afterwards in one block, so a node's Action and its Next pointer are set in
		/// separate places.
		/// </summary>
		private System.Activities.Activity GetImplementation()
        {
			// Starts with a fresh copy of the entries recorded in the constructor. Init adds to
			// this dictionary with Dictionary.Add, which throws on a duplicate key. The copy lets
			// repeated calls, each building new nodes, avoid clashing with entries from an earlier
			// build.
			IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
			// The seven variables below live on the flowchart. The *_VB_ADDRESS constants give
			// each one the name that the Visual Basic expression texts use to refer to it, so
			// renaming a variable means changing every expression string that mentions it.
			var n = new System.Activities.Variable<System.Int32>();
			const string n_VB_ADDRESS = "n";
			var i = new System.Activities.Variable<System.Int32>();
			const string i_VB_ADDRESS = "i";
			var cumul = new System.Activities.Variable<System.Int32>();
			const string cumul_VB_ADDRESS = "cumul";
			var jour = new System.Activities.Variable<System.Int32>();
			const string jour_VB_ADDRESS = "jour";
			var annee = new System.Activities.Variable<System.Int32>();
			const string annee_VB_ADDRESS = "annee";
			var nbj_mois = new System.Activities.Variable<System.Int32[]>();
			const string nbj_mois_VB_ADDRESS = "nbj_mois";
			var lib_mois = new System.Activities.Variable<System.String[]>();
			const string lib_mois_VB_ADDRESS = "lib_mois";
			// The FlowStep objects are created before their actions. Several are later picked up
			// under second names (_FlowStep_25, _FlowStep_26, _FlowStep_1, _FlowStep_6,
			// _FlowStep_4, _FlowStep_27), and those aliases point at the same objects.
			var _FlowStep_7 = new System.Activities.Statements.FlowStep();
			const string _FlowStep_7_VB_ADDRESS = "VisualBasicReference<Int32>";
			const string _Literal_System_Literal_Int32_VB_ADDRESS = "Literal<Int32>";
			const string _Assign_1_DISPLAY = "Initalisation de n";
			const string _Assign_2_DISPLAY = "Initalisation de i";
			const string _Assign_3_DISPLAY = "Initalisation de cumul";
			// This display text names a different variable, but the assignment built under it
			// (Assign_4) targets i, as its reference text shows.
			const string _Assign_4_DISPLAY = "Initalisation de moyenne";
			const string _Sequence_3_DISPLAY = "Initialisations des variables simples";
			var _FlowStep_23 = new System.Activities.Statements.FlowStep();
			const string _FlowStep_23_VB_ADDRESS = "VisualBasicReference<Int32[]>";
			// This resource string is used as the Visual Basic expression that produces the Int32
			// array stored in nbj_mois. If it is missing, the expression text is whatever
			// GetString returns.
			string _Assign_27_Value = _rm.GetString("rv24");
			const string _Assign_27_DISPLAY = "Initialisation du tableau nbj_mois";
			var _FlowStep_5 = new System.Activities.Statements.FlowStep();
			const string _InputDialog_6_DISPLAY = "Saisie de l'année";
			const string _Literal_System_Literal_String_VB_ADDRESS = "Literal<String>";
			const string _InputDialog_6_Label_DISPLAY = "Année (2020 par exemple)";
			const string _Literal_System_Literal_Boolean_VB_ADDRESS = "Literal<Boolean>";
			var _FlowStep_20 = new System.Activities.Statements.FlowStep();
			// This test only checks divisibility by 4. When it is true, element 2 of nbj_mois
			// becomes 29 before n is read.
			const string _If_2_Condition_VB_ADDRESS = "annee mod 4 = 0";
			const string _Assign_28_To_VB_ADDRESS = "nbj_mois(2)";
			const string _Assign_28_DISPLAY = "Passage de Février à 29 jours";
			const string _Sequence_10_DISPLAY = "Sequence";
			const string _If_2_DISPLAY = "Année bissextile ou non";
			var _FlowStep_24 = new System.Activities.Statements.FlowStep();
			const string _FlowStep_24_VB_ADDRESS = "VisualBasicReference<String[]>";
			string _Assign_26_Value = _rm.GetString("rv39");
			const string _Assign_26_DISPLAY = "Initialisation du tableau lib_mois";
			var _FlowStep_21 = new System.Activities.Statements.FlowStep();
			const string _Literal_System_Literal_String1_VB_ADDRESS = "Literal<String>";
			const string _InputDialog_4_Label_DISPLAY = "Nombre n (compris entre 1 et 365/366)";
			const string _InputDialog_4_DISPLAY = "Saisie de n";
			var _FlowStep_22 = new System.Activities.Statements.FlowStep();
			const string _Assign_29_To_VB_ADDRESS = "cumul";
			// This is the loop accumulator. Each pass adds the element at the current i before i
			// moves on. After every pass, cumul equals the sum of elements 0 through i-1.
			const string _Assign_29_Value = "cumul +nbj_mois(i)";
			const string _Assign_29_DISPLAY = "Actualisation du cumul";
			const string _Assign_30_To_VB_ADDRESS = "i";
			const string _Assign_30_Value = "i + 1";
			const string _Assign_30_DISPLAY = "Incrémentation de i";
			const string _Sequence_12_DISPLAY = "Corps de la boucle";
			// The loop keeps running while the running total is still below n. It stops at the
			// first index where the total reaches or passes n.
			const string _VisualBasicValue_1_Expression_VB_ADDRESS = "cumul < n";
			const string _VisualBasicValue_1_EXPRESSION_TYPE_VB_ADDRESS_FOR_DISPLAY = "VisualBasicValue<Boolean>";
			const string _InterruptibleWhile_3_DISPLAY = "Boucle Tantque";
			var _FlowStep = new System.Activities.Statements.FlowStep();
			const string _Assign_31_To_VB_ADDRESS = "jour";
			// Subtracting the last element added from cumul gives the total before that element. n
			// minus that total is the position inside the element, from 1 up to nbj_mois(i - 1)
			// when n is at least 1. For example, if the elements visited are 10 and 20 and n is
			// 25, cumul goes 10 then 30, the loop stops, and jour = 25 - (30 - 20) = 15.
			const string _Assign_31_Value = "n - (cumul - nbj_mois(i - 1))";
			const string _Assign_31_DISPLAY = "Calcul du n° de jour dans le mois";
			// The message box text comes from this resource string and is evaluated as a Visual
			// Basic expression of type Object.
			string _MessageBox_6_Text_Value = _rm.GetString("rv57");
			const string _Literal_System_Literal_Timespan_VB_ADDRESS = "Literal<TimeSpan>";
			const string _MessageBox_6_DISPLAY = "Affichage des résultats";
			const string _Sequence_13_DISPLAY = "Préparation des résultats et affichage";
			const string _Flowchart_DISPLAY = "Ephéméride";
			// The Modifiers are None, so every variable can be read and written by any step of the
			// flowchart.
			n.Name = n_VB_ADDRESS;
			n.Modifiers = VariableModifiers.None;
			i.Name = i_VB_ADDRESS;
			i.Modifiers = VariableModifiers.None;
			cumul.Name = cumul_VB_ADDRESS;
			cumul.Modifiers = VariableModifiers.None;
			jour.Name = jour_VB_ADDRESS;
			jour.Modifiers = VariableModifiers.None;
			annee.Name = annee_VB_ADDRESS;
			annee.Modifiers = VariableModifiers.None;
			nbj_mois.Name = nbj_mois_VB_ADDRESS;
			nbj_mois.Modifiers = VariableModifiers.None;
			lib_mois.Name = lib_mois_VB_ADDRESS;
			lib_mois.Modifiers = VariableModifiers.None;
			// The first node of the chain, and the flowchart's StartNode. It resets the simple
			// variables before anything is read.
			var _FlowStep_25 = _FlowStep_7;
			{
				// The four assignments run in the order they are added. That order decides the
				// final value of i.
				var _Sequence_3 = new System.Activities.Statements.Sequence();
				var _Sequence_3_Activities = _Sequence_3.Activities;
				{
					// n starts at 0. Its real value is written later by the second input dialog.
					var _Assign_1 = new System.Activities.Statements.Assign();
					var _Assign_1_To = new System.Activities.OutArgument<System.Int32>();
					var _Assign_1_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
					_Assign_1_To_Value.ExpressionText = n_VB_ADDRESS;
					_Assign_1_To_Value.Result = null;
					_Assign_1_To_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
					_Assign_1_To.Expression = _Assign_1_To_Value;
					_Assign_1_To.EvaluationOrder = -1;
					_Assign_1.To = _Assign_1_To;
					var _Assign_1_Value = new System.Activities.InArgument<System.Int32>();
					var _Literal_System_Int32_1 = new System.Activities.Expressions.Literal<System.Int32>();
					_Literal_System_Int32_1.Value = 0;
					_Literal_System_Int32_1.Result = null;
					_Literal_System_Int32_1.DisplayName = _Literal_System_Literal_Int32_VB_ADDRESS;
					_Assign_1_Value.Expression = _Literal_System_Int32_1;
					_Assign_1_Value.EvaluationOrder = -1;
					_Assign_1.Value = _Assign_1_Value;
					_Assign_1.DisplayName = _Assign_1_DISPLAY;
					_Sequence_3_Activities.Add((System.Activities.Statements.Assign)Init(_Assign_1, "Assign_1"));
				}
				{
					// i is first set to 1, but the next assignment but one overwrites it.
					var _Assign_2 = new System.Activities.Statements.Assign();
					var _Assign_2_To = new System.Activities.OutArgument<System.Int32>();
					var _Assign_2_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
					_Assign_2_To_Value.ExpressionText = i_VB_ADDRESS;
					_Assign_2_To_Value.Result = null;
					_Assign_2_To_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
					_Assign_2_To.Expression = _Assign_2_To_Value;
					_Assign_2_To.EvaluationOrder = -1;
					_Assign_2.To = _Assign_2_To;
					var _Assign_2_Value = new System.Activities.InArgument<System.Int32>();
					var _Literal_System_Int32_2 = new System.Activities.Expressions.Literal<System.Int32>();
					_Literal_System_Int32_2.Value = 1;
					_Literal_System_Int32_2.Result = null;
					_Literal_System_Int32_2.DisplayName = _Literal_System_Literal_Int32_VB_ADDRESS;
					_Assign_2_Value.Expression = _Literal_System_Int32_2;
					_Assign_2_Value.EvaluationOrder = -1;
					_Assign_2.Value = _Assign_2_Value;
					_Assign_2.DisplayName = _Assign_2_DISPLAY;
					_Sequence_3_Activities.Add((System.Activities.Statements.Assign)Init(_Assign_2, "Assign_2"));
				}
				{
					// cumul must start at 0 so that the loop's sum begins from nothing.
					var _Assign_3 = new System.Activities.Statements.Assign();
					var _Assign_3_To = new System.Activities.OutArgument<System.Int32>();
					var _Assign_3_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
					_Assign_3_To_Value.ExpressionText = cumul_VB_ADDRESS;
					_Assign_3_To_Value.Result = null;
					_Assign_3_To_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
					_Assign_3_To.Expression = _Assign_3_To_Value;
					_Assign_3_To.EvaluationOrder = -1;
					_Assign_3.To = _Assign_3_To;
					var _Assign_3_Value = new System.Activities.InArgument<System.Int32>();
					var _Literal_System_Int32_3 = new System.Activities.Expressions.Literal<System.Int32>();
					_Literal_System_Int32_3.Value = 0;
					_Literal_System_Int32_3.Result = null;
					_Literal_System_Int32_3.DisplayName = _Literal_System_Literal_Int32_VB_ADDRESS;
					_Assign_3_Value.Expression = _Literal_System_Int32_3;
					_Assign_3_Value.EvaluationOrder = -1;
					_Assign_3.Value = _Assign_3_Value;
					_Assign_3.DisplayName = _Assign_3_DISPLAY;
					_Sequence_3_Activities.Add((System.Activities.Statements.Assign)Init(_Assign_3, "Assign_3"));
				}
				{
					// This assignment writes 0 to i after the earlier 1, so the loop starts
					// reading nbj_mois at index 0.
					var _Assign_4 = new System.Activities.Statements.Assign();
					var _Assign_4_To = new System.Activities.OutArgument<System.Int32>();
					var _Assign_4_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
					_Assign_4_To_Value.ExpressionText = i_VB_ADDRESS;
					_Assign_4_To_Value.Result = null;
					_Assign_4_To_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
					_Assign_4_To.Expression = _Assign_4_To_Value;
					_Assign_4_To.EvaluationOrder = -1;
					_Assign_4.To = _Assign_4_To;
					var _Assign_4_Value = new System.Activities.InArgument<System.Int32>();
					var _Literal_System_Int32_4 = new System.Activities.Expressions.Literal<System.Int32>();
					_Literal_System_Int32_4.Value = 0;
					_Literal_System_Int32_4.Result = null;
					_Literal_System_Int32_4.DisplayName = _Literal_System_Literal_Int32_VB_ADDRESS;
					_Assign_4_Value.Expression = _Literal_System_Int32_4;
					_Assign_4_Value.EvaluationOrder = -1;
					_Assign_4.Value = _Assign_4_Value;
					_Assign_4.DisplayName = _Assign_4_DISPLAY;
					_Sequence_3_Activities.Add((System.Activities.Statements.Assign)Init(_Assign_4, "Assign_4"));
				}
				_Sequence_3.DisplayName = _Sequence_3_DISPLAY;
				// Init records the sequence with its id before it becomes the action of the first
				// step. The same pattern is used for every node below.
				_FlowStep_25.Action = (System.Activities.Statements.Sequence)Init(_Sequence_3, "Sequence_3");
			}
			// The second step fills nbj_mois. It has to run before the year check, because that
			// check writes into element 2 of the array.
			var _FlowStep_26 = _FlowStep_23;
			{
				var _Assign_27 = new System.Activities.Statements.Assign();
				var _Assign_27_To = new System.Activities.OutArgument<System.Int32[]>();
				var _Assign_27_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32[]>();
				_Assign_27_To_Value.ExpressionText = nbj_mois_VB_ADDRESS;
				_Assign_27_To_Value.Result = null;
				_Assign_27_To_Value.DisplayName = _FlowStep_23_VB_ADDRESS;
				_Assign_27_To.Expression = _Assign_27_To_Value;
				_Assign_27_To.EvaluationOrder = -1;
				_Assign_27.To = _Assign_27_To;
				// The value is built from the resource expression text rather than a literal. This
				// is the only place in the code where the array's length and contents are set.
				_Assign_27.Value = new System.Activities.InArgument<System.Int32[]> { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32[]>(_Assign_27_Value) };
				_Assign_27.DisplayName = _Assign_27_DISPLAY;
				_FlowStep_26.Action = (System.Activities.Statements.Assign)Init(_Assign_27, "Assign_27");
			}
			// The third step asks for the year. Its Result is bound to annee through a
			// VisualBasicReference<Int32>, so the entry is stored as an Int32.
			var _FlowStep_1 = _FlowStep_5;
			{
				var _InputDialog_6 = new UiPath.Core.Activities.InputDialog();
				var _InputDialog_6_Title = new System.Activities.InArgument<System.String>();
				var _Literal_System_String = new System.Activities.Expressions.Literal<System.String>();
				_Literal_System_String.Value = _InputDialog_6_DISPLAY;
				_Literal_System_String.Result = null;
				_Literal_System_String.DisplayName = _Literal_System_Literal_String_VB_ADDRESS;
				_InputDialog_6_Title.Expression = _Literal_System_String;
				_InputDialog_6_Title.EvaluationOrder = -1;
				_InputDialog_6.Title = _InputDialog_6_Title;
				var _InputDialog_6_Label = new System.Activities.InArgument<System.String>();
				var _Literal_System_String_VB_ADDRESS1 = new System.Activities.Expressions.Literal<System.String>();
				_Literal_System_String_VB_ADDRESS1.Value = _InputDialog_6_Label_DISPLAY;
				_Literal_System_String_VB_ADDRESS1.Result = null;
				_Literal_System_String_VB_ADDRESS1.DisplayName = _Literal_System_Literal_String_VB_ADDRESS;
				_InputDialog_6_Label.Expression = _Literal_System_String_VB_ADDRESS1;
				_InputDialog_6_Label.EvaluationOrder = -1;
				_InputDialog_6.Label = _InputDialog_6_Label;
				// No options list is given, so the dialog asks for free input. IsPassword false
				// means the input is shown as typed, and TopMost is set to false just below.
				_InputDialog_6.Options = null;
				_InputDialog_6.OptionsString = null;
				_InputDialog_6.IsPassword = false;
				var _InputDialog_6_TopMost = new System.Activities.InArgument<System.Boolean>();
				var _Literal_System_Boolean = new System.Activities.Expressions.Literal<System.Boolean>();
				_Literal_System_Boolean.Value = false;
				_Literal_System_Boolean.Result = null;
				_Literal_System_Boolean.DisplayName = _Literal_System_Literal_Boolean_VB_ADDRESS;
				_InputDialog_6_TopMost.Expression = _Literal_System_Boolean;
				_InputDialog_6_TopMost.EvaluationOrder = -1;
				_InputDialog_6.TopMost = _InputDialog_6_TopMost;
				// The typed entry lands in annee, which the If condition in the next step reads.
				var _InputDialog_6_Result = new System.Activities.OutArgument<System.Int32>();
				var _InputDialog_6_Result_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
				_InputDialog_6_Result_Value.ExpressionText = annee_VB_ADDRESS;
				_InputDialog_6_Result_Value.Result = null;
				_InputDialog_6_Result_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
				_InputDialog_6_Result.Expression = _InputDialog_6_Result_Value;
				_InputDialog_6_Result.EvaluationOrder = -1;
				_InputDialog_6.Result = _InputDialog_6_Result;
				_InputDialog_6.DisplayName = _InputDialog_6_DISPLAY;
				_FlowStep_1.Action = (UiPath.Core.Activities.InputDialog)Init(_InputDialog_6, "InputDialog_6");
			}
			// The If has a Then branch only. Whichever way the test goes, control goes on to the
			// next step in the chain.
			var _If_2 = new System.Activities.Statements.If();
			var _If_2_Condition = new System.Activities.InArgument<System.Boolean>();
			// The condition is compiled from its Visual Basic text at run time, so annee must
			// already hold the entered year when this step runs.
			_If_2_Condition.Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>(_If_2_Condition_VB_ADDRESS);
			_If_2.Condition = _If_2_Condition;
			{
				var _Sequence_10 = new System.Activities.Statements.Sequence();
				var _Sequence_10_Activities = _Sequence_10.Activities;
				{
					var _Assign_28 = new System.Activities.Statements.Assign();
					var _Assign_28_To = new System.Activities.OutArgument<System.Int32>();
					var _Assign_28_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
					_Assign_28_To_Value.ExpressionText = _Assign_28_To_VB_ADDRESS;
					_Assign_28_To_Value.Result = null;
					_Assign_28_To_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
					_Assign_28_To.Expression = _Assign_28_To_Value;
					_Assign_28_To.EvaluationOrder = -1;
					_Assign_28.To = _Assign_28_To;
					var _Assign_28_Value = new System.Activities.InArgument<System.Int32>();
					var _Literal_System_Int32_28 = new System.Activities.Expressions.Literal<System.Int32>();
					// Element 2 is set to 29 only inside this branch. Otherwise it keeps the value
					// from the resource initialiser.
					_Literal_System_Int32_28.Value = 29;
					_Literal_System_Int32_28.Result = null;
					_Literal_System_Int32_28.DisplayName = _Literal_System_Literal_Int32_VB_ADDRESS;
					_Assign_28_Value.Expression = _Literal_System_Int32_28;
					_Assign_28_Value.EvaluationOrder = -1;
					_Assign_28.Value = _Assign_28_Value;
					_Assign_28.DisplayName = _Assign_28_DISPLAY;
					_Sequence_10_Activities.Add((System.Activities.Statements.Assign)Init(_Assign_28, "Assign_28"));
				}
				_Sequence_10.DisplayName = _Sequence_10_DISPLAY;
				_If_2.Then = (System.Activities.Statements.Sequence)Init(_Sequence_10, "Sequence_10");
			}
			// There is no Else branch, so when the test is false the step ends without changing
			// the table.
			_If_2.Else = null;
			_If_2.DisplayName = _If_2_DISPLAY;
			_FlowStep_20.Action = (System.Activities.Statements.If)Init(_If_2, "If_2");
			// The fifth step fills lib_mois from another resource expression. It sits between the
			// year check and the input of n.
			var _FlowStep_6 = _FlowStep_24;
			{
				var _Assign_26 = new System.Activities.Statements.Assign();
				var _Assign_26_To = new System.Activities.OutArgument<System.String[]>();
				var _Assign_26_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String[]>();
				_Assign_26_To_Value.ExpressionText = lib_mois_VB_ADDRESS;
				_Assign_26_To_Value.Result = null;
				_Assign_26_To_Value.DisplayName = _FlowStep_24_VB_ADDRESS;
				_Assign_26_To.Expression = _Assign_26_To_Value;
				_Assign_26_To.EvaluationOrder = -1;
				_Assign_26.To = _Assign_26_To;
				// Same pattern as the nbj_mois initialiser: the string array comes from evaluating
				// resource text.
				_Assign_26.Value = new System.Activities.InArgument<System.String[]> { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String[]>(_Assign_26_Value) };
				_Assign_26.DisplayName = _Assign_26_DISPLAY;
				_FlowStep_6.Action = (System.Activities.Statements.Assign)Init(_Assign_26, "Assign_26");
			}
			// The sixth step reads n, the day number that the loop will look up in the table.
			var _FlowStep_4 = _FlowStep_21;
			{
				var _InputDialog_4 = new UiPath.Core.Activities.InputDialog();
				var _InputDialog_4_Title = new System.Activities.InArgument<System.String>();
				var _Literal_System_String1 = new System.Activities.Expressions.Literal<System.String>();
				_Literal_System_String1.Value = "Saisie du numéro du jour";
				_Literal_System_String1.Result = null;
				_Literal_System_String1.DisplayName = _Literal_System_Literal_String1_VB_ADDRESS;
				_InputDialog_4_Title.Expression = _Literal_System_String1;
				_InputDialog_4_Title.EvaluationOrder = -1;
				_InputDialog_4.Title = _InputDialog_4_Title;
				var _InputDialog_4_Label = new System.Activities.InArgument<System.String>();
				var _Literal_System_String1_VB_ADDRESS = new System.Activities.Expressions.Literal<System.String>();
				_Literal_System_String1_VB_ADDRESS.Value = _InputDialog_4_Label_DISPLAY;
				_Literal_System_String1_VB_ADDRESS.Result = null;
				_Literal_System_String1_VB_ADDRESS.DisplayName = _Literal_System_Literal_String1_VB_ADDRESS;
				_InputDialog_4_Label.Expression = _Literal_System_String1_VB_ADDRESS;
				_InputDialog_4_Label.EvaluationOrder = -1;
				_InputDialog_4.Label = _InputDialog_4_Label;
				_InputDialog_4.Options = null;
				_InputDialog_4.OptionsString = null;
				_InputDialog_4.IsPassword = false;
				var _InputDialog_4_TopMost = new System.Activities.InArgument<System.Boolean>();
				var _Literal_System_Boolean1 = new System.Activities.Expressions.Literal<System.Boolean>();
				_Literal_System_Boolean1.Value = false;
				_Literal_System_Boolean1.Result = null;
				_Literal_System_Boolean1.DisplayName = _Literal_System_Literal_Boolean_VB_ADDRESS;
				_InputDialog_4_TopMost.Expression = _Literal_System_Boolean1;
				_InputDialog_4_TopMost.EvaluationOrder = -1;
				_InputDialog_4.TopMost = _InputDialog_4_TopMost;
				var _InputDialog_4_Result = new System.Activities.OutArgument<System.Int32>();
				var _InputDialog_4_Result_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
				// The entry is written into n, which replaces the 0 set in the first step.
				_InputDialog_4_Result_Value.ExpressionText = n_VB_ADDRESS;
				_InputDialog_4_Result_Value.Result = null;
				_InputDialog_4_Result_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
				_InputDialog_4_Result.Expression = _InputDialog_4_Result_Value;
				_InputDialog_4_Result.EvaluationOrder = -1;
				_InputDialog_4.Result = _InputDialog_4_Result;
				_InputDialog_4.DisplayName = _InputDialog_4_DISPLAY;
				_FlowStep_4.Action = (UiPath.Core.Activities.InputDialog)Init(_InputDialog_4, "InputDialog_4");
			}
			{
				// The seventh step is the search loop. It runs its body while "cumul < n" holds.
				// If n is 0 or less, the body never runs and i stays 0. If n is larger than the
				// sum of all elements, i goes past the last index and reading nbj_mois(i) fails.
				var _InterruptibleWhile_3 = new UiPath.Core.Activities.InterruptibleWhile();
				// The condition is a VisualBasicValue<Boolean> that is evaluated before each pass.
				// It is registered through Init under the id "VisualBasicValue`1_1".
				var _VisualBasicValue_1 = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean> { ExpressionText = _VisualBasicValue_1_Expression_VB_ADDRESS, Result = null, DisplayName = _VisualBasicValue_1_EXPRESSION_TYPE_VB_ADDRESS_FOR_DISPLAY };
				_InterruptibleWhile_3.Condition = (Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>)Init(_VisualBasicValue_1, "VisualBasicValue`1_1");
				// MaxIterations and CurrentIndex are left null, so the loop adds no iteration
				// limit of its own. It ends only when the condition turns false.
				_InterruptibleWhile_3.MaxIterations = null;
				var _Sequence_12 = new System.Activities.Statements.Sequence();
				var _Sequence_12_Activities = _Sequence_12.Activities;
				{
					// The add comes first so that it reads the element at the current i. Swapping
					// it with the increment would skip index 0 and shift every result by one
					// element.
					var _Assign_29 = new System.Activities.Statements.Assign();
					var _Assign_29_To = new System.Activities.OutArgument<System.Int32>();
					var _Assign_29_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
					_Assign_29_To_Value.ExpressionText = _Assign_29_To_VB_ADDRESS;
					_Assign_29_To_Value.Result = null;
					_Assign_29_To_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
					_Assign_29_To.Expression = _Assign_29_To_Value;
					_Assign_29_To.EvaluationOrder = -1;
					_Assign_29.To = _Assign_29_To;
					_Assign_29.Value = new System.Activities.InArgument<System.Int32> { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>(_Assign_29_Value) };
					_Assign_29.DisplayName = _Assign_29_DISPLAY;
					_Sequence_12_Activities.Add((System.Activities.Statements.Assign)Init(_Assign_29, "Assign_29"));
				}
				{
					// After this, i points one past the element just added. That is why the result
					// formula uses i - 1.
					var _Assign_30 = new System.Activities.Statements.Assign();
					var _Assign_30_To = new System.Activities.OutArgument<System.Int32>();
					var _Assign_30_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
					_Assign_30_To_Value.ExpressionText = _Assign_30_To_VB_ADDRESS;
					_Assign_30_To_Value.Result = null;
					_Assign_30_To_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
					_Assign_30_To.Expression = _Assign_30_To_Value;
					_Assign_30_To.EvaluationOrder = -1;
					_Assign_30.To = _Assign_30_To;
					_Assign_30.Value = new System.Activities.InArgument<System.Int32> { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>(_Assign_30_Value) };
					_Assign_30.DisplayName = _Assign_30_DISPLAY;
					_Sequence_12_Activities.Add((System.Activities.Statements.Assign)Init(_Assign_30, "Assign_30"));
				}
				_Sequence_12.DisplayName = _Sequence_12_DISPLAY;
				_InterruptibleWhile_3.Body = (System.Activities.Statements.Sequence)Init(_Sequence_12, "Sequence_12");
				_InterruptibleWhile_3.CurrentIndex = null;
				_InterruptibleWhile_3.DisplayName = _InterruptibleWhile_3_DISPLAY;
				_FlowStep_22.Action = (UiPath.Core.Activities.InterruptibleWhile)Init(_InterruptibleWhile_3, "InterruptibleWhile_3");
			}
			// The last step computes jour and shows the result. It has no Next, so the flowchart
			// ends after it.
			var _FlowStep_27 = _FlowStep;
			{
				var _Sequence_13 = new System.Activities.Statements.Sequence();
				var _Sequence_13_Activities = _Sequence_13.Activities;
				{
					// jour is written before the message box is built into the same sequence, so
					// the message expression can read the final values of jour, i and cumul.
					var _Assign_31 = new System.Activities.Statements.Assign();
					var _Assign_31_To = new System.Activities.OutArgument<System.Int32>();
					var _Assign_31_To_Value = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
					_Assign_31_To_Value.ExpressionText = _Assign_31_To_VB_ADDRESS;
					_Assign_31_To_Value.Result = null;
					_Assign_31_To_Value.DisplayName = _FlowStep_7_VB_ADDRESS;
					_Assign_31_To.Expression = _Assign_31_To_Value;
					_Assign_31_To.EvaluationOrder = -1;
					_Assign_31.To = _Assign_31_To;
					// The formula needs i of at least 1. If the loop body never ran, i is 0 and
					// the expression indexes element -1, which a .NET array rejects with an
					// exception.
					_Assign_31.Value = new System.Activities.InArgument<System.Int32> { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>(_Assign_31_Value) };
					_Assign_31.DisplayName = _Assign_31_DISPLAY;
					_Sequence_13_Activities.Add((System.Activities.Statements.Assign)Init(_Assign_31, "Assign_31"));
				}
				{
					// The text is typed as Object, so the resource expression may return any value
					// for the box to display.
					var _MessageBox_6 = new UiPath.Core.Activities.MessageBox { Text = new System.Activities.InArgument<System.Object> { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_MessageBox_6_Text_Value) } };
					var _MessageBox_6_AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>();
					var _Literal_System_TimeSpan = new System.Activities.Expressions.Literal<System.TimeSpan>();
					// AutoCloseAfter is given a zero TimeSpan. Buttons, Caption, TopMost and
					// ChosenButton are left null.
					_Literal_System_TimeSpan.Value = System.TimeSpan.Parse("00:00:00");
					_Literal_System_TimeSpan.Result = null;
					_Literal_System_TimeSpan.DisplayName = _Literal_System_Literal_Timespan_VB_ADDRESS;
					_MessageBox_6_AutoCloseAfter.Expression = _Literal_System_TimeSpan;
					_MessageBox_6_AutoCloseAfter.EvaluationOrder = -1;
					_MessageBox_6.AutoCloseAfter = _MessageBox_6_AutoCloseAfter;
					_MessageBox_6.Buttons = null;
					_MessageBox_6.Caption = null;
					_MessageBox_6.TopMost = null;
					_MessageBox_6.ChosenButton = null;
					_MessageBox_6.DisplayName = _MessageBox_6_DISPLAY;
					_Sequence_13_Activities.Add((UiPath.Core.Activities.MessageBox)Init(_MessageBox_6, "MessageBox_6"));
				}
				_Sequence_13.DisplayName = _Sequence_13_DISPLAY;
				_FlowStep_27.Action = (System.Activities.Statements.Sequence)Init(_Sequence_13, "Sequence_13");
			}
			{
				// Links the steps in run order: init, nbj_mois, year input, year test, lib_mois, n
				// input, loop, result. The links are written here in reverse. Any new step has to
				// be spliced into this chain, or it will never run.
				_FlowStep_22.Next = _FlowStep;
				_FlowStep_21.Next = _FlowStep_22;
				_FlowStep_24.Next = _FlowStep_21;
				_FlowStep_20.Next = _FlowStep_24;
				_FlowStep_5.Next = _FlowStep_20;
				_FlowStep_23.Next = _FlowStep_5;
				_FlowStep_7.Next = _FlowStep_23;
			}
			// The seven variables belong to the flowchart, so every step inside it can see them.
			var _Flowchart = new System.Activities.Statements.Flowchart();
			_Flowchart.Variables.Add(n);
			_Flowchart.Variables.Add(i);
			_Flowchart.Variables.Add(cumul);
			_Flowchart.Variables.Add(jour);
			_Flowchart.Variables.Add(annee);
			_Flowchart.Variables.Add(nbj_mois);
			_Flowchart.Variables.Add(lib_mois);
			// The order in which nodes are added differs from the run order. Execution follows
			// StartNode and the Next links.
			_Flowchart.Nodes.Add(_FlowStep_7);
			_Flowchart.Nodes.Add(_FlowStep_24);
			_Flowchart.Nodes.Add(_FlowStep_21);
			_Flowchart.Nodes.Add(_FlowStep_20);
			_Flowchart.Nodes.Add(_FlowStep_5);
			_Flowchart.Nodes.Add(_FlowStep_23);
			_Flowchart.Nodes.Add(_FlowStep_22);
			_Flowchart.Nodes.Add(_FlowStep);
			// With this false, the flowchart does not flag nodes that are not linked to the start
			// node during validation.
			_Flowchart.ValidateUnconnectedNodes = false;
			// Execution begins at the initialisation sequence, the head of the linked chain.
			_Flowchart.StartNode = _FlowStep_7;
			_Flowchart.DisplayName = _Flowchart_DISPLAY;
			// The flowchart is recorded in IdRefDictionary like every other node before it is
			// returned.
			return (System.Activities.Statements.Flowchart)Init(_Flowchart, "Flowchart_2");
        }
        
		/// <summary>
		/// Holds the node-to-id entries added during construction through InitFromConstructor.
		/// GetImplementation copies these entries into IdRefDictionary each time it runs.
		/// </summary>
		internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
		/// <summary>
		/// Adds the node under its id and returns the same object, so a call can wrap an expression
		/// inline. Dictionary.Add throws if the node is already a key.
		/// </summary>
		private object InitFromConstructor(object node, string idRef)
		{
			ConstructorIdRefDictionary.Add(node, idRef);
			return node;
		}

		/// <summary>
		/// Maps each node built by the latest GetImplementation call to its id string. It is
		/// replaced with a new copy on every build.
		/// </summary>
		internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
		/// <summary>
		/// Records the node and returns it unchanged, which lets callers cast the result back to
		/// the node's own type and assign it in one expression. Passing the same node twice throws,
		/// because Dictionary.Add refuses duplicate keys.
		/// </summary>
		private object Init(object node, string idRef)
		{
			IdRefDictionary.Add(node, idRef);
			return node;
		}
    }
}
