namespace NorlaLio
{
    /// <summary>
    /// BrowsableAttribute(true) keeps the class visible to property browsers and designers, and
    /// CategoryAttribute places it under the "NorlaLio" group in any tool that groups components by
    /// category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("NorlaLio")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Looks up the resource set named "NorlaLio.Main" in this class's own assembly.
        /// GetImplementation reads several VB expression texts, one literal value and one display
        /// name from it by key. The ResourceManager loads lazily, so a missing resource set only
        /// surfaces at the first GetString call, not at construction. Renaming the class, its
        /// namespace or the embedded resource without keeping this base name in step would break
        /// every lookup.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("NorlaLio.Main", typeof(Main).Assembly);
        /// <summary>
        /// Runs once per instance and only prepares metadata and the implementation factory. No
        /// activity nodes are built here, so constructing a Main is cheap and the tree is built
        /// only when the runtime asks for it.
        /// </summary>
        public Main()
        {
            // This dictionary must exist before anything could call InitFromConstructor, and
            // GetImplementation copies it as the seed of IdRefDictionary. Creating it first keeps
            // that copy from ever reading a null reference.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports decide which short type names the VB expression strings in the tree
            // can use, such as JArray or JToken from Newtonsoft.Json.Linq. Dropping a namespace
            // here can leave an expression that uses a type from it unresolvable.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] { "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation", "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "UiPath.Python", "UiPath.Python.Activities", "UiPath.Shared.Activities", "System.Reflection", "System.Linq.Expressions", "System.Runtime.Serialization", "System.Numerics", "System.Activities.Runtime.Collections", "UiPath.Platform.ResourceHandling", "Newtonsoft.Json.Linq", "Newtonsoft.Json", "System.Dynamic", "System.ComponentModel", "System.Collections.Specialized", "UiPath.Web.Activities", "System.Xml.Serialization", "System.Security", "UiPath.Database", "UiPath.Database.Activities" });
            // Lists the assemblies that the expression environment may draw types from. Each entry
            // is only a name. It holds the Newtonsoft.Json, UiPath.Python, UiPath.Web and
            // UiPath.Database assemblies that the activities and expressions below depend on, next
            // to the core framework ones.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] { new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("mscorlib")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("Newtonsoft.Json")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationCore")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Activities")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections.Specialized")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Console")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Core")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Drawing")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Memory")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xaml")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Python")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Python.Activities")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Web.Activities")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.CodeDom")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.InteropServices")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Database")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Database.Activities")}, new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Memory.Data")}});
            // The runtime calls GetImplementation through this delegate whenever it needs the body
            // of this activity. Each call builds a new set of activity objects and variables, and
            // nothing is cached across calls.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Registers a Main_Expressions object, built with this activity, as the root for
            // compiled expressions. The VB expression strings in the tree are then evaluated
            // through it, not parsed from text at run time. Editing an expression string below
            // without a matching change in that class can leave the expression unresolved.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_ebr8lx5jns.Main_Expressions(this));
        }

        /// <summary>
        /// Returns the root Sequence_1. When it runs, it sets the paths in one multiple assign,
        /// shows the combined path list, runs a Python scope that loads a script, and reads
        /// personnes.json into affichageJSON and shows it. It then parses that text into
        /// tableauPersonnes, loops over each token to build and run one SQL statement, and shows an
        /// end message. Each node is passed to Init with a fixed id such as "Assign_3" before it is
        /// attached to its parent.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // The dictionary restarts from the constructor entries on every call, so ids from an
            // earlier build do not pile up. Init uses Dictionary.Add, so the same node object
            // passed twice within one call would throw ArgumentException.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // All nine variables are created here but only declared on the outer sequence further
            // down. That gives them a scope that covers every child, including the Python scope
            // body and the ForEach body, which read and write them by name.
            System.Activities.Variable<string> variable1 = new System.Activities.Variable<string>();
            // Holds the parsed contents of personnes.json. It is the only non-string variable, and
            // the ForEach iterates over it.
            System.Activities.Variable<Newtonsoft.Json.Linq.JArray> variable2 = new System.Activities.Variable<Newtonsoft.Json.Linq.JArray>();
            System.Activities.Variable<string> variable3 = new System.Activities.Variable<string>();
            System.Activities.Variable<string> variable4 = new System.Activities.Variable<string>();
            System.Activities.Variable<string> variable5 = new System.Activities.Variable<string>();
            System.Activities.Variable<string> variable6 = new System.Activities.Variable<string>();
            System.Activities.Variable<string> variable7 = new System.Activities.Variable<string>();
            System.Activities.Variable<string> variable8 = new System.Activities.Variable<string>();
            System.Activities.Variable<string> variable9 = new System.Activities.Variable<string>();
            // The Python scope body is a one-argument delegate. The scope passes its engine
            // session object through this argument to whatever runs inside.
            System.Activities.ActivityAction<object> actionObject1 = new System.Activities.ActivityAction<object>();
            System.Activities.DelegateInArgument<object> delegateInArgumentObject1 = new System.Activities.DelegateInArgument<object>();
            // The ForEach body delegate receives one JToken per iteration through
            // delegateInArgumentObject2.
            System.Activities.ActivityAction<Newtonsoft.Json.Linq.JToken> actionObject2 = new System.Activities.ActivityAction<Newtonsoft.Json.Linq.JToken>();
            System.Activities.DelegateInArgument<Newtonsoft.Json.Linq.JToken> delegateInArgumentObject2 = new System.Activities.DelegateInArgument<Newtonsoft.Json.Linq.JToken>();
            // VB expressions refer to variables only by these Name strings, so renaming one here
            // without changing every expression that mentions it breaks those expressions. Each
            // variable keeps VariableModifiers.None, so all of them can be both read and written.
            variable1.Name = "fichePersonne";
            variable1.Modifiers = System.Activities.VariableModifiers.None;
            variable2.Name = "tableauPersonnes";
            variable2.Modifiers = System.Activities.VariableModifiers.None;
            variable3.Name = "affichageJSON";
            variable3.Modifiers = System.Activities.VariableModifiers.None;
            variable4.Name = "listeChemins";
            variable4.Modifiers = System.Activities.VariableModifiers.None;
            variable5.Name = "cheminScriptPython";
            variable5.Modifiers = System.Activities.VariableModifiers.None;
            variable6.Name = "racineApplicationsLocales";
            variable6.Modifiers = System.Activities.VariableModifiers.None;
            variable7.Name = "librairiePython312";
            variable7.Modifiers = System.Activities.VariableModifiers.None;
            variable8.Name = "environnementPython312";
            variable8.Modifiers = System.Activities.VariableModifiers.None;
            variable9.Name = "requeteSQL";
            variable9.Modifiers = System.Activities.VariableModifiers.None;
            // The scope fills this argument before running the body. The body shown here does not
            // use it by name, because LoadScript gets its session from the enclosing scope.
            delegateInArgumentObject1.Name = "PythonEngineSessionProperty";
            actionObject1.Argument = delegateInArgumentObject1;
            // Only the display label of the delegate, which designers and tracking show; the
            // runtime behaviour does not depend on it.
            actionObject1.DisplayName = "ActivityAction`1";
            System.Activities.ActivityAction<object> action1 = actionObject1;
            // This sequence becomes the Python scope body through action1 and holds a single step
            // that loads the script.
            System.Activities.Statements.Sequence sequence1 = new System.Activities.Statements.Sequence();
            // The script path is the variable joined with a fixed file name by VB string
            // concatenation. For example, if cheminScriptPython holds "C:/apps/py", the file read
            // is "C:/apps/py/Liste_personnes.py". Code is null, so the file is used, not inline
            // source. Result is null, so the loaded script object is not kept for later steps.
            sequence1.Activities.Add((System.Activities.Activity)this.Init(new UiPath.Python.Activities.LoadScript() {
                    ScriptFile = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("cheminScriptPython & \"/Liste_personnes.py\"")),
                    Code = null,
                    Result = null,
                    DisplayName = "Chargement du script Python"}, "LoadScript_1"));
            sequence1.DisplayName = "Traitement";
            // The handler is set only after sequence1 is complete, which ties the built body to
            // the delegate that the Python scope will run.
            action1.Handler = (System.Activities.Activity)this.Init(sequence1, "Sequence_3");
            // Loop iterations expose the current JToken under the name "Item". Any expression in
            // the loop body that uses the current entry must use this name.
            delegateInArgumentObject2.Name = "Item";
            actionObject2.Argument = delegateInArgumentObject2;
            actionObject2.DisplayName = "ActivityAction`1";
            System.Activities.ActivityAction<Newtonsoft.Json.Linq.JToken> action2 = actionObject2;
            // The loop body runs once per token: it clears fichePersonne, rebuilds it, shows it,
            // builds requeteSQL and runs that statement against the database.
            System.Activities.Statements.Sequence sequence2 = new System.Activities.Statements.Sequence();
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities1 = sequence2.Activities;
            // Sets fichePersonne to an empty string at the start of each iteration, so a value
            // from the previous entry cannot leak into the next one before the rebuild on the
            // following step.
            System.Activities.Statements.Assign assign1 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign assign2 = assign1;
            System.Activities.OutArgument<string> outArgument1 = new System.Activities.OutArgument<string>();
            System.Activities.OutArgument<string> outargument1 = outArgument1;
            Microsoft.VisualBasic.Activities.VisualBasicReference<string> visualBasicReference1 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>();
            visualBasicReference1.ExpressionText = "fichePersonne";
            visualBasicReference1.Result = null;
            visualBasicReference1.DisplayName = "VisualBasicReference<String>";
            outargument1.Expression = visualBasicReference1;
            // -1 is the unspecified evaluation order, so the runtime picks its default order for
            // this argument. The same setting repeats on every argument below.
            outArgument1.EvaluationOrder = -1;
            assign2.To = outArgument1;
            // The VB text is a pair of quotes, which evaluates to an empty string rather than
            // Nothing.
            assign1.Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("\"\""));
            assign1.DisplayName = "Initialisation variable fichePersonne";
            activities1.Add((System.Activities.Activity)this.Init(assign1, "Assign_3"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities2 = sequence2.Activities;
            System.Activities.Statements.Assign assign3 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign assign4 = assign3;
            System.Activities.OutArgument<string> outArgument2 = new System.Activities.OutArgument<string>();
            System.Activities.OutArgument<string> outargument2 = outArgument2;
            Microsoft.VisualBasic.Activities.VisualBasicReference<string> visualBasicReference2 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>();
            visualBasicReference2.ExpressionText = "fichePersonne";
            visualBasicReference2.Result = null;
            visualBasicReference2.DisplayName = "VisualBasicReference<String>";
            outargument2.Expression = visualBasicReference2;
            outArgument2.EvaluationOrder = -1;
            assign4.To = outArgument2;
            // The text of the expression that builds fichePersonne comes from resource key rv48
            // and is compiled as VB. A missing key would give a null expression text here.
            assign3.Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv48")));
            assign3.DisplayName = "Construction variable fichePersonne";
            activities2.Add((System.Activities.Activity)this.Init(assign3, "Assign_4"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities3 = sequence2.Activities;
            UiPath.Core.Activities.MessageBox messageBox1 = new UiPath.Core.Activities.MessageBox();
            // Shows the entry just built. The value is passed as object, so any string, empty ones
            // included, can be shown.
            messageBox1.Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("fichePersonne"));
            UiPath.Core.Activities.MessageBox messageBox2 = messageBox1;
            System.Activities.InArgument<System.TimeSpan> inArgumentTimeSpan1 = new System.Activities.InArgument<System.TimeSpan>();
            System.Activities.InArgument<System.TimeSpan> inargumentTimeSpan1 = inArgumentTimeSpan1;
            System.Activities.Expressions.Literal<System.TimeSpan> literal56 = new System.Activities.Expressions.Literal<System.TimeSpan>();
            // The invariant string "00:00:00" converts to TimeSpan.Zero for AutoCloseAfter. The
            // same conversion repeats for each message box below.
            literal56.Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")));
            literal56.Result = null;
            literal56.DisplayName = "Literal<TimeSpan>";
            inargumentTimeSpan1.Expression = literal56;
            inArgumentTimeSpan1.EvaluationOrder = -1;
            messageBox2.AutoCloseAfter = inArgumentTimeSpan1;
            // Null Buttons, Caption, TopMost and ChosenButton leave these to the activity
            // defaults. Because ChosenButton is null, the button the user presses is not recorded.
            messageBox1.Buttons = null;
            messageBox1.Caption = null;
            messageBox1.TopMost = null;
            messageBox1.ChosenButton = null;
            messageBox1.DisplayName = "Affichage variable fichePersonne";
            activities3.Add((System.Activities.Activity)this.Init(messageBox1, "MessageBox_10"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities4 = sequence2.Activities;
            System.Activities.Statements.Assign assign5 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign assign6 = assign5;
            System.Activities.OutArgument<string> outArgument3 = new System.Activities.OutArgument<string>();
            System.Activities.OutArgument<string> outargument3 = outArgument3;
            Microsoft.VisualBasic.Activities.VisualBasicReference<string> visualBasicReference3 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>();
            visualBasicReference3.ExpressionText = "requeteSQL";
            visualBasicReference3.Result = null;
            visualBasicReference3.DisplayName = "VisualBasicReference<String>";
            outargument3.Expression = visualBasicReference3;
            outArgument3.EvaluationOrder = -1;
            assign6.To = outArgument3;
            // The SQL text for each entry is built by a VB expression stored under resource key
            // rv51 and evaluated anew each time the loop runs.
            assign5.Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv51")));
            assign5.DisplayName = "Requête SQL d'insertion dans MySQL";
            activities4.Add((System.Activities.Activity)this.Init(assign5, "Assign_5"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities5 = sequence2.Activities;
            // Runs requeteSQL against the database once per entry. DataTable is null, so any rows
            // the statement returns are dropped.
            UiPath.Database.Activities.ExecuteQuery executeQuery1 = new UiPath.Database.Activities.ExecuteQuery();
            executeQuery1.Sql = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("requeteSQL"));
            executeQuery1.DataTable = null;
            UiPath.Database.Activities.ExecuteQuery executequery1 = executeQuery1;
            System.Activities.InArgument<string> inArgumentString1 = new System.Activities.InArgument<string>();
            System.Activities.InArgument<string> inargumentString1 = inArgumentString1;
            System.Activities.Expressions.Literal<string> literal57 = new System.Activities.Expressions.Literal<string>();
            // Selects the ODBC data provider, so the connection string below is read in ODBC
            // syntax.
            literal57.Value = "System.Data.Odbc";
            literal57.Result = null;
            literal57.DisplayName = "Literal<String>";
            inargumentString1.Expression = literal57;
            inArgumentString1.EvaluationOrder = -1;
            executequery1.ProviderName = inArgumentString1;
            UiPath.Database.Activities.ExecuteQuery executequery2 = executeQuery1;
            System.Activities.InArgument<string> inArgumentString2 = new System.Activities.InArgument<string>();
            System.Activities.InArgument<string> inargumentString2 = inArgumentString2;
            System.Activities.Expressions.Literal<string> literal58 = new System.Activities.Expressions.Literal<string>();
            // Connects through the ODBC data source name UIPATH_MYSQL with the user id shown. The
            // step fails at run time if no data source by that name exists on the machine.
            literal58.Value = "Dsn=UIPATH_MYSQL;uid=root";
            literal58.Result = null;
            literal58.DisplayName = "Literal<String>";
            inargumentString2.Expression = literal58;
            inArgumentString2.EvaluationOrder = -1;
            executequery2.ConnectionString = inArgumentString2;
            // ConnectionSecureString and ExistingDbConnection are both null, so each run of this
            // step opens its own connection from the plain connection string above.
            executeQuery1.ConnectionSecureString = null;
            executeQuery1.ExistingDbConnection = null;
            // CommandType.Text sends requeteSQL as a literal statement. The Parameters dictionary
            // is empty, so nothing is bound, and any value the statement needs must already be
            // inside the text that the rv51 expression produced.
            executeQuery1.CommandType = System.Data.CommandType.Text;
            executeQuery1.Parameters = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>();
            // Null ContinueOnError and TimeoutMS leave both to the activity defaults. A failing
            // statement is therefore handled as the activity's default dictates, not by anything
            // in this tree.
            executeQuery1.ContinueOnError = null;
            executeQuery1.TimeoutMS = null;
            executeQuery1.DisplayName = "Connexion à la BDD et exécution requête SQL";
            activities5.Add((System.Activities.Activity)this.Init(executeQuery1, "ExecuteQuery_1"));
            sequence2.DisplayName = "Corps de la boucle ForEach";
            // Attaches the finished loop body to action2, which the ForEach further down takes as
            // its Body.
            action2.Handler = (System.Activities.Activity)this.Init(sequence2, "Sequence_5");
            // The root sequence declares every variable, so the values set in its early steps are
            // visible to the Python scope and loop bodies nested below it.
            System.Activities.Statements.Sequence sequence3 = new System.Activities.Statements.Sequence();
            sequence3.Variables.Add(variable1);
            sequence3.Variables.Add(variable2);
            sequence3.Variables.Add(variable3);
            sequence3.Variables.Add(variable4);
            sequence3.Variables.Add(variable5);
            sequence3.Variables.Add(variable6);
            sequence3.Variables.Add(variable7);
            sequence3.Variables.Add(variable8);
            sequence3.Variables.Add(variable9);
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities6 = sequence3.Activities;
            // Sets the four path variables racineApplicationsLocales, environnementPython312,
            // librairiePython312 and cheminScriptPython in one activity. The Python scope reads
            // the middle two, and LoadScript reads cheminScriptPython.
            UiPath.Core.Activities.MultipleAssign multipleAssign1 = new UiPath.Core.Activities.MultipleAssign();
            UiPath.Core.Activities.MultipleAssign multipleAssign2 = multipleAssign1;
            System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation> assignOperations1 = new System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation>();
            System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation> assignOperations2 = assignOperations1;
            UiPath.Core.Activities.AssignOperation assignOperation1 = new UiPath.Core.Activities.AssignOperation();
            // The value comes from a VB expression stored under resource key rv18 and is evaluated
            // at run time.
            assignOperation1.Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv18")));
            UiPath.Core.Activities.AssignOperation assignOperation2 = assignOperation1;
            System.Activities.OutArgument<string> outArgument4 = new System.Activities.OutArgument<string>();
            System.Activities.OutArgument<string> outargument4 = outArgument4;
            Microsoft.VisualBasic.Activities.VisualBasicReference<string> visualBasicReference4 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>();
            visualBasicReference4.ExpressionText = "racineApplicationsLocales";
            visualBasicReference4.Result = null;
            visualBasicReference4.DisplayName = "VisualBasicReference<String>";
            outargument4.Expression = visualBasicReference4;
            outArgument4.EvaluationOrder = -1;
            assignOperation2.To = outArgument4;
            assignOperation1.DisplayName = null;
            assignOperations2.Add((UiPath.Core.Activities.AssignOperation)this.Init(assignOperation1, "AssignOperation_1"));
            System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation> assignOperations3 = assignOperations1;
            UiPath.Core.Activities.AssignOperation assignOperation3 = new UiPath.Core.Activities.AssignOperation();
            // environnementPython312 comes from the expression under rv20. The Python scope later
            // uses it as its interpreter Path.
            assignOperation3.Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv20")));
            UiPath.Core.Activities.AssignOperation assignOperation4 = assignOperation3;
            System.Activities.OutArgument<string> outArgument5 = new System.Activities.OutArgument<string>();
            System.Activities.OutArgument<string> outargument5 = outArgument5;
            Microsoft.VisualBasic.Activities.VisualBasicReference<string> visualBasicReference5 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>();
            visualBasicReference5.ExpressionText = "environnementPython312";
            visualBasicReference5.Result = null;
            visualBasicReference5.DisplayName = "VisualBasicReference<String>";
            outargument5.Expression = visualBasicReference5;
            outArgument5.EvaluationOrder = -1;
            assignOperation4.To = outArgument5;
            assignOperation3.DisplayName = null;
            assignOperations3.Add((UiPath.Core.Activities.AssignOperation)this.Init(assignOperation3, "AssignOperation_2"));
            System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation> assignOperations4 = assignOperations1;
            UiPath.Core.Activities.AssignOperation assignOperation5 = new UiPath.Core.Activities.AssignOperation();
            // librairiePython312 comes from the expression under rv21. The Python scope later uses
            // it as its LibraryPath.
            assignOperation5.Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv21")));
            UiPath.Core.Activities.AssignOperation assignOperation6 = assignOperation5;
            System.Activities.OutArgument<string> outArgument6 = new System.Activities.OutArgument<string>();
            System.Activities.OutArgument<string> outargument6 = outArgument6;
            Microsoft.VisualBasic.Activities.VisualBasicReference<string> visualBasicReference6 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>();
            visualBasicReference6.ExpressionText = "librairiePython312";
            visualBasicReference6.Result = null;
            visualBasicReference6.DisplayName = "VisualBasicReference<String>";
            outargument6.Expression = visualBasicReference6;
            outArgument6.EvaluationOrder = -1;
            assignOperation6.To = outArgument6;
            assignOperation5.DisplayName = null;
            assignOperations4.Add((UiPath.Core.Activities.AssignOperation)this.Init(assignOperation5, "AssignOperation_3"));
            System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation> assignOperations5 = assignOperations1;
            UiPath.Core.Activities.AssignOperation assignOperation7 = new UiPath.Core.Activities.AssignOperation();
            UiPath.Core.Activities.AssignOperation assignOperation8 = assignOperation7;
            System.Activities.InArgument<string> inArgumentString3 = new System.Activities.InArgument<string>();
            System.Activities.InArgument<string> inargumentString3 = inArgumentString3;
            System.Activities.Expressions.Literal<string> literal59 = new System.Activities.Expressions.Literal<string>();
            // Unlike the other three assignments, this one uses a Literal, not a VB expression.
            // The resource text under rv22 is stored in cheminScriptPython exactly as it is and is
            // not evaluated.
            literal59.Value = this._rm.GetString("rv22");
            literal59.Result = null;
            literal59.DisplayName = "Literal<String>";
            inargumentString3.Expression = literal59;
            inArgumentString3.EvaluationOrder = -1;
            assignOperation8.Value = inArgumentString3;
            UiPath.Core.Activities.AssignOperation assignOperation9 = assignOperation7;
            System.Activities.OutArgument<string> outArgument7 = new System.Activities.OutArgument<string>();
            System.Activities.OutArgument<string> outargument7 = outArgument7;
            Microsoft.VisualBasic.Activities.VisualBasicReference<string> visualBasicReference7 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>();
            visualBasicReference7.ExpressionText = "cheminScriptPython";
            visualBasicReference7.Result = null;
            visualBasicReference7.DisplayName = "VisualBasicReference<String>";
            outargument7.Expression = visualBasicReference7;
            outArgument7.EvaluationOrder = -1;
            assignOperation9.To = outArgument7;
            assignOperation7.DisplayName = null;
            assignOperations5.Add((UiPath.Core.Activities.AssignOperation)this.Init(assignOperation7, "AssignOperation_4"));
            // The list is attached only after all four operations are added and each has passed
            // through Init under its own id.
            multipleAssign2.AssignOperations = assignOperations1;
            // Even the display label of this step is read from resources, under rv24.
            multipleAssign1.DisplayName = this._rm.GetString("rv24");
            activities6.Add((System.Activities.Activity)this.Init(multipleAssign1, "MultipleAssign_1"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities7 = sequence3.Activities;
            System.Activities.Statements.Assign assign7 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign assign8 = assign7;
            System.Activities.OutArgument<string> outArgument8 = new System.Activities.OutArgument<string>();
            System.Activities.OutArgument<string> outargument8 = outArgument8;
            Microsoft.VisualBasic.Activities.VisualBasicReference<string> visualBasicReference8 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>();
            visualBasicReference8.ExpressionText = "listeChemins";
            visualBasicReference8.Result = null;
            visualBasicReference8.DisplayName = "VisualBasicReference<String>";
            outargument8.Expression = visualBasicReference8;
            outArgument8.EvaluationOrder = -1;
            assign8.To = outArgument8;
            // listeChemins is built by the VB expression under rv25. It runs after the multiple
            // assign, so that expression can read the path variables set just above.
            assign7.Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv25")));
            assign7.DisplayName = "Concaténation de la liste des chemins";
            activities7.Add((System.Activities.Activity)this.Init(assign7, "Assign_1"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities8 = sequence3.Activities;
            UiPath.Core.Activities.MessageBox messageBox3 = new UiPath.Core.Activities.MessageBox();
            // Shows the combined path string so the paths can be checked before Python starts.
            messageBox3.Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("listeChemins"));
            UiPath.Core.Activities.MessageBox messageBox4 = messageBox3;
            System.Activities.InArgument<System.TimeSpan> inArgumentTimeSpan2 = new System.Activities.InArgument<System.TimeSpan>();
            System.Activities.InArgument<System.TimeSpan> inargumentTimeSpan2 = inArgumentTimeSpan2;
            System.Activities.Expressions.Literal<System.TimeSpan> literal60 = new System.Activities.Expressions.Literal<System.TimeSpan>();
            literal60.Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")));
            literal60.Result = null;
            literal60.DisplayName = "Literal<TimeSpan>";
            inargumentTimeSpan2.Expression = literal60;
            inArgumentTimeSpan2.EvaluationOrder = -1;
            messageBox4.AutoCloseAfter = inArgumentTimeSpan2;
            messageBox3.Buttons = null;
            messageBox3.Caption = null;
            messageBox3.TopMost = null;
            messageBox3.ChosenButton = null;
            messageBox3.DisplayName = "Affichage de la liste des chemins";
            activities8.Add((System.Activities.Activity)this.Init(messageBox3, "MessageBox_6"));
            // Opens a Python session for the body in action1. It must run after the multiple
            // assign, because Path and LibraryPath are read from variables set there.
            UiPath.Python.Activities.PythonScope pythonScope1 = new UiPath.Python.Activities.PythonScope();
            // Version.Auto lets the scope detect the Python version from the given path rather
            // than fixing it here.
            pythonScope1.Version = UiPath.Python.Version.Auto;
            pythonScope1.Path = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("environnementPython312"));
            pythonScope1.LibraryPath = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("librairiePython312"));
            // The x64 setting means the interpreter at environnementPython312 has to be a 64-bit
            // build for the scope to load it.
            pythonScope1.TargetPlatform = UiPath.Python.TargetPlatform.x64;
            // WorkingFolder and OperationTimeout stay null, so both use the scope defaults.
            pythonScope1.WorkingFolder = null;
            pythonScope1.OperationTimeout = null;
            // Sets the prebuilt delegate as the body, so LoadScript runs inside this scope's
            // session.
            pythonScope1.Body = action1;
            pythonScope1.ShowConsole = false;
            // Isolated true runs Python in a separate process from the workflow. ShowConsole false
            // above keeps that process's console hidden.
            pythonScope1.Isolated = true;
            pythonScope1.DisplayName = "Python Scope";
            sequence3.Activities.Add((System.Activities.Activity)this.Init(pythonScope1, "PythonScope_1"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities9 = sequence3.Activities;
            UiPath.Core.Activities.ReadTextFile readTextFile1 = new UiPath.Core.Activities.ReadTextFile();
            UiPath.Core.Activities.ReadTextFile readTextFile2 = readTextFile1;
            System.Activities.InArgument<string> inArgumentString4 = new System.Activities.InArgument<string>();
            System.Activities.InArgument<string> inargumentString4 = inArgumentString4;
            System.Activities.Expressions.Literal<string> literal61 = new System.Activities.Expressions.Literal<string>();
            // A relative file name, so the file is looked up against the current working directory
            // of the process at run time, not against cheminScriptPython.
            literal61.Value = "personnes.json";
            literal61.Result = null;
            literal61.DisplayName = "Literal<String>";
            inargumentString4.Expression = literal61;
            inArgumentString4.EvaluationOrder = -1;
            readTextFile2.FileName = inArgumentString4;
            // File is null, so FileName is the source. Encoding is null, so the activity default
            // encoding is used to decode the bytes.
            readTextFile1.File = null;
            readTextFile1.Encoding = null;
            UiPath.Core.Activities.ReadTextFile readTextFile3 = readTextFile1;
            System.Activities.OutArgument<string> outArgument9 = new System.Activities.OutArgument<string>();
            System.Activities.OutArgument<string> outargument9 = outArgument9;
            Microsoft.VisualBasic.Activities.VisualBasicReference<string> visualBasicReference9 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>();
            visualBasicReference9.ExpressionText = "affichageJSON";
            visualBasicReference9.Result = null;
            visualBasicReference9.DisplayName = "VisualBasicReference<String>";
            outargument9.Expression = visualBasicReference9;
            outArgument9.EvaluationOrder = -1;
            // The whole file text goes into affichageJSON, which the next message box and the JSON
            // parse both read.
            readTextFile3.Content = outArgument9;
            readTextFile1.ContinueOnError = null;
            readTextFile1.Result = null;
            readTextFile1.DisplayName = "Lecture personnes.json";
            activities9.Add((System.Activities.Activity)this.Init(readTextFile1, "ReadTextFile_1"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities10 = sequence3.Activities;
            UiPath.Core.Activities.MessageBox messageBox5 = new UiPath.Core.Activities.MessageBox();
            // VB + on two strings joins them, so the box shows the label followed by the raw file
            // text.
            messageBox5.Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Fichier personnes.json : \" + affichageJSON"));
            UiPath.Core.Activities.MessageBox messageBox6 = messageBox5;
            System.Activities.InArgument<System.TimeSpan> inArgumentTimeSpan3 = new System.Activities.InArgument<System.TimeSpan>();
            System.Activities.InArgument<System.TimeSpan> inargumentTimeSpan3 = inArgumentTimeSpan3;
            System.Activities.Expressions.Literal<System.TimeSpan> literal62 = new System.Activities.Expressions.Literal<System.TimeSpan>();
            literal62.Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")));
            literal62.Result = null;
            literal62.DisplayName = "Literal<TimeSpan>";
            inargumentTimeSpan3.Expression = literal62;
            inArgumentTimeSpan3.EvaluationOrder = -1;
            messageBox6.AutoCloseAfter = inArgumentTimeSpan3;
            messageBox5.Buttons = null;
            messageBox5.Caption = null;
            messageBox5.TopMost = null;
            messageBox5.ChosenButton = null;
            messageBox5.DisplayName = "Affichage personnes.json";
            activities10.Add((System.Activities.Activity)this.Init(messageBox5, "MessageBox_7"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities11 = sequence3.Activities;
            // Parses affichageJSON into tableauPersonnes. The file must hold a JSON array at its
            // top level for this step to give the loop something to walk, and an object or
            // malformed text stops it here.
            UiPath.Web.Activities.DeserializeJsonArray deserializeJsonArray1 = new UiPath.Web.Activities.DeserializeJsonArray();
            deserializeJsonArray1.JsonString = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("affichageJSON"));
            UiPath.Web.Activities.DeserializeJsonArray deserializeJsonArray2 = deserializeJsonArray1;
            System.Activities.OutArgument<Newtonsoft.Json.Linq.JArray> outArgumentJArray1 = new System.Activities.OutArgument<Newtonsoft.Json.Linq.JArray>();
            System.Activities.OutArgument<Newtonsoft.Json.Linq.JArray> outargumentJArray1 = outArgumentJArray1;
            Microsoft.VisualBasic.Activities.VisualBasicReference<Newtonsoft.Json.Linq.JArray> visualBasicReference10 = new Microsoft.VisualBasic.Activities.VisualBasicReference<Newtonsoft.Json.Linq.JArray>();
            visualBasicReference10.ExpressionText = "tableauPersonnes";
            visualBasicReference10.Result = null;
            visualBasicReference10.DisplayName = "VisualBasicReference<JArray>";
            outargumentJArray1.Expression = visualBasicReference10;
            outArgumentJArray1.EvaluationOrder = -1;
            deserializeJsonArray2.JsonArray = outArgumentJArray1;
            deserializeJsonArray1.DisplayName = "Désérialisation dans un tableau JArray";
            activities11.Add((System.Activities.Activity)this.Init(deserializeJsonArray1, "DeserializeJsonArray_1"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities12 = sequence3.Activities;
            UiPath.Core.Activities.ForEach<Newtonsoft.Json.Linq.JToken> forEach1 = new UiPath.Core.Activities.ForEach<Newtonsoft.Json.Linq.JToken>();
            // The JArray is passed as a plain IEnumerable, and each element becomes the JToken
            // named Item in the body. An empty array skips the body entirely, and the end message
            // still follows.
            forEach1.Values = new System.Activities.InArgument<System.Collections.IEnumerable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>("tableauPersonnes"));
            forEach1.Body = action2;
            // With no Condition and no MaxIterations, the loop visits every element. CurrentIndex
            // is null, so the position of the current entry is not stored in any variable.
            forEach1.Condition = null;
            forEach1.MaxIterations = null;
            forEach1.CurrentIndex = null;
            forEach1.DisplayName = "Balayage des enregistrements (Boucle ForEach)";
            activities12.Add((System.Activities.Activity)this.Init(forEach1, "ForEach`1_1"));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> activities13 = sequence3.Activities;
            UiPath.Core.Activities.MessageBox messageBox7 = new UiPath.Core.Activities.MessageBox();
            // Runs after the loop in any case that reaches this point, including an empty array,
            // and marks the end of the run.
            messageBox7.Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Fin du listage\""));
            UiPath.Core.Activities.MessageBox messageBox8 = messageBox7;
            System.Activities.InArgument<System.TimeSpan> inArgumentTimeSpan4 = new System.Activities.InArgument<System.TimeSpan>();
            System.Activities.InArgument<System.TimeSpan> inargumentTimeSpan4 = inArgumentTimeSpan4;
            System.Activities.Expressions.Literal<System.TimeSpan> literal63 = new System.Activities.Expressions.Literal<System.TimeSpan>();
            literal63.Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")));
            literal63.Result = null;
            literal63.DisplayName = "Literal<TimeSpan>";
            inargumentTimeSpan4.Expression = literal63;
            inArgumentTimeSpan4.EvaluationOrder = -1;
            messageBox8.AutoCloseAfter = inArgumentTimeSpan4;
            messageBox7.Buttons = null;
            messageBox7.Caption = null;
            messageBox7.TopMost = null;
            messageBox7.ChosenButton = null;
            messageBox7.DisplayName = "Message de fin de traitement";
            activities13.Add((System.Activities.Activity)this.Init(messageBox7, "MessageBox_11"));
            sequence3.DisplayName = "Main Sequence";
            // The root is registered with Init like every other node and is the only activity
            // returned. Everything else is reachable only as a child of this sequence.
            return (System.Activities.Activity)this.Init(sequence3, "Sequence_1");
        }

        /// <summary>
        /// Holds node-to-id entries added while the constructor runs. GetImplementation copies it
        /// into IdRefDictionary at the start of every build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Records a node against its id and returns the same node, so a call can wrap an
        /// expression inline. Dictionary.Add throws ArgumentException if the node object is already
        /// a key, and it also throws if the node is null.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Maps each activity or assign operation built by the current GetImplementation call to
        /// its string id. It is replaced on every call, so only ids from the latest build remain.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Every node built in GetImplementation passes through here, and the caller casts the
        /// returned object back to its own type, as in the casts to Activity and AssignOperation.
        /// Like InitFromConstructor, it throws on a null or duplicate node, and it needs
        /// IdRefDictionary to have been created first.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
