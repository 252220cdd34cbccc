/*
 * Defines a workflow activity that queries a database and then shows a message box. The
 * constructor records the imports and assembly references its text expressions need, attaches a
 * compiled-expression root and registers GetImplementation as the builder of the activity tree.
 * GetImplementation makes a sequence with one DataTable variable: an ExecuteQuery step runs a
 * fixed SQL statement through the OleDb provider and writes its rows into that variable, then a
 * MessageBox step shows the value of a Visual Basic expression. Each node is passed through Init,
 * which records it against a string id in IdRefDictionary; that dictionary is rebuilt from
 * ConstructorIdRefDictionary on every build.
 */
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Data.Common;
using System.Reflection;
using System.Resources;
using System.Runtime.CompilerServices;
using System.Runtime.Versioning;
using UiPath.Core;

namespace TelleRo
{
    /// <summary>
    /// Browsable together with this category lets the activity show up under "TelleRo" in designer
    /// toolboxes.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("TelleRo")]
    
    public class Main : System.Activities.Activity
    {
    
        /// <summary>
        /// Looks up resources named after this type's full name in its assembly; GetString returns
        /// null when a key is absent, so a missing "rv4" or "rv8" entry would leave the connection
        /// string or message expression null.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager(typeof(Main));
    
        public Main()
        {
			// Must exist before anything calls InitFromConstructor, and before GetImplementation,
			// which copies it.
			this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
			// These namespaces act as the imports for the text of the Visual Basic expressions,
			// such as the "dataTablePersonnes" reference and the message text, so type names in
			// them resolve without full qualification.
			System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(new string[] {
                        "Microsoft.VisualBasic",
                        "Microsoft.VisualBasic.Activities",
                        "System",
                        "System.Activities",
                        "System.Activities.Expressions",
                        "System.Activities.Statements",
                        "System.Activities.Validation",
                        "System.Activities.XamlIntegration",
                        "System.Collections",
                        "System.Collections.Generic",
                        "System.Collections.ObjectModel",
                        "System.Data",
                        "System.Diagnostics",
                        "System.Drawing",
                        "System.IO",
                        "System.Linq",
                        "System.Net.Mail",
                        "System.Windows.Markup",
                        "System.Xml",
                        "System.Xml.Linq",
                        "System.Xml.Serialization",
                        "UiPath.Core",
                        "UiPath.Core.Activities",
                        "UiPath.Database",
                        "System.Runtime.Serialization",
                        "System.ComponentModel",
                        "UiPath.Database.Activities",
                        "System.Activities.DynamicUpdate",
                        "System.Reflection",
                        "System.Runtime.InteropServices",
                        "GlobalVariablesNamespace",
                        "GlobalConstantsNamespace"}));
			// Assemblies searched when resolving the types that the expressions name; a namespace
			// imported above can only be used if its assembly is listed here.
			System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("Microsoft.VisualBasic") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("mscorlib") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("PresentationCore") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("PresentationFramework") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Collections") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.ComponentModel") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.ComponentModel.Primitives") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.ComponentModel.TypeConverter") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Core") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Data") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Data.Common") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Drawing") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Linq") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Memory") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.ObjectModel") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Private.CoreLib") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Runtime.InteropServices.RuntimeInformation") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Runtime.Serialization") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.ServiceModel") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.ValueTuple") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Xaml") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Xml") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("System.Xml.Linq") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("UiPath.Database") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("UiPath.Database.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("UiPath.Studio.Constants") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("UiPath.System.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("UiPath.System.Activities.Design") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("UiPath.Workflow") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new AssemblyName("WindowsBase") }}));
			// Assigns the method itself, not its result, so the activity tree is built only when
			// the workflow runtime asks for it, and a fresh tree is produced on each call.
			this.Implementation = this.GetImplementation;
			// Supplies precompiled code for this activity's expressions, so the Visual Basic text
			// is not compiled when the workflow runs.
			System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_121e.Main_Expressions(this));
		}
        /// <summary>
        /// Builds the tree bottom-up: the children are created and passed to Init inside the
        /// sequence's initializer, so they are registered before the sequence itself.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
			// Starts each build from a copy of the constructor entries, so ids added by an earlier
			// build do not remain, and a repeated build cannot make Init's Add fail on old
			// entries.
			this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
			// The variable is owned by the sequence below, so it exists only while that sequence
			// runs; with no modifiers it can be both read and written by the child steps.
			System.Activities.Variable<System.Data.DataTable> variable_dataTablePersonnes_1 = new System.Activities.Variable<System.Data.DataTable> {
				Name = "dataTablePersonnes", Modifiers = System.Activities.VariableModifiers.None, 
			};
			// The two steps run in the order listed: the query fills dataTablePersonnes first, so
			// the message box expression, which runs second, can read it. Swapping them would show
			// the value before the query has run.
			System.Activities.Statements.Sequence sequence_mainSequence = new System.Activities.Statements.Sequence {
				Variables = 
				{
					variable_dataTablePersonnes_1
				}, Activities = 
				{
					((UiPath.Database.Activities.ExecuteQuery)(this.Init(new UiPath.Database.Activities.ExecuteQuery{ProviderName = new System.Activities.InArgument<string>{Expression = new System.Activities.Expressions.Literal<string>() {
                                                Value = "System.Data.OleDb", Result = null, DisplayName = "Literal<String>"}, EvaluationOrder = -1}, ConnectionString = new System.Activities.InArgument<string>{Expression = new System.Activities.Expressions.Literal<string>() {
                                                Value = _rm.GetString("rv4"), Result = null, DisplayName = "Literal<String>"}, EvaluationOrder = -1}, ConnectionSecureString = (System.Activities.InArgument<System.Security.SecureString>)(null), ExistingDbConnection = (System.Activities.InArgument<UiPath.Database.DatabaseConnection>)(null), CommandType = System.Data.CommandType.Text, Sql = new System.Activities.InArgument<string>{Expression = new System.Activities.Expressions.Literal<string>() {
                                                Value = "select * from personnes", Result = null, DisplayName = "Literal<String>"}, EvaluationOrder = -1}, ContinueOnError = (System.Activities.InArgument<bool>)(null), TimeoutMS = (System.Activities.InArgument<int>)(null), DataTable = new System.Activities.OutArgument<System.Data.DataTable>{Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>() {
                                                ExpressionText = "dataTablePersonnes", Result = null, DisplayName = "VisualBasicReference<DataTable>"}, EvaluationOrder = -1}, Parameters = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>(), DisplayName = "Connexion à la BDD et exécution requête SQL"}, "ExecuteQuery_1"))), 
			((UiPath.Core.Activities.MessageBox)(this.Init(new UiPath.Core.Activities.MessageBox{AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>{Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                                Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))), Result = null, DisplayName = "Literal<TimeSpan>"}, EvaluationOrder = -1}, Text = new System.Activities.InArgument<object>{Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv8"))}, Buttons = (System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>)(null), Caption = (System.Activities.InArgument<string>)(null), TopMost = (System.Activities.InArgument<bool>)(null), ChosenButton = (System.Activities.OutArgument<string>)(null), DisplayName = "Affichage du nombre d'enregistrements"}, "MessageBox_1")))
				}, DisplayName = "Comptage des enregistrements"
			};
			// Registers the root last under "Sequence_1"; after this call the dictionary holds
			// three entries, "ExecuteQuery_1", "MessageBox_1" and "Sequence_1", each keyed by its
			// node object.
			return ((System.Activities.Statements.Sequence)(this.Init(sequence_mainSequence, "Sequence_1")));
		}
        /// <summary>
        /// Holds node-to-id pairs recorded while the constructor runs; each build of the tree uses
        /// it as the starting contents of IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Records a node under its id and returns the same node, so a call can wrap an object
        /// creation inline; Dictionary.Add throws ArgumentException if the same node is added
        /// twice.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
			this.ConstructorIdRefDictionary.Add(node, idRef);
			return node;
		}
        /// <summary>
        /// Rebuilt on every call to GetImplementation, so it describes only the most recently built
        /// tree.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Returns its argument unchanged so that it can wrap a constructor expression and be cast
        /// back to the node's type, as the ExecuteQuery, MessageBox and Sequence calls do. Adding a
        /// node that is already present throws ArgumentException, so each node must be passed
        /// through only once per build.
        /// </summary>
        private object Init(object node, string idRef)
        {
			this.IdRefDictionary.Add(node, idRef);
			return node;
		}
    }
}
