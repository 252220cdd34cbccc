/*
 * Defines a workflow activity that connects to a MongoDB server, drops one collection and then
 * shows a message box. The constructor prepares the expression environment: imported namespaces,
 * assembly references and a compiled-expression root. It then hands GetImplementation to the
 * workflow runtime as the Implementation delegate. When the runtime asks for the body,
 * GetImplementation builds a fresh tree: an outer Sequence holding a MongoDB scope, whose Body is
 * an action taking a MongoClient, whose handler Sequence runs the drop and then the message box.
 * Each named activity is passed through Init, which records it with a string id in
 * IdRefDictionary, a dictionary rebuilt on every call from the one the constructor creates.
 */
namespace IxnoLia {
    /// <summary>
    /// These design-time attributes show the type in property browsers and group it under the
    /// category given here; they do not change how the workflow runs.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("IxnoLia")]
    public class Main : System.Activities.Activity {
        /// <summary>
        /// Looks up strings in the resources named after this class in the same assembly;
        /// GetImplementation uses it to fetch the source of the message box expression by key. The
        /// resource set is loaded on the first lookup, not when this field is set, so a missing
        /// resource only shows up when GetImplementation runs.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("IxnoLia.Main", typeof(Main).Assembly);
        /// <summary>
        /// Prepares everything the activity needs before the runtime first asks for its
        /// implementation.
        /// </summary>
        public Main() {
            // Created first because GetImplementation copies it, and copying a null dictionary
            // throws ArgumentNullException. It starts empty; within this class only
            // InitFromConstructor adds to it, and each GetImplementation call seeds
            // IdRefDictionary with whatever it holds at that moment.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Imports these namespaces for the text expressions inside the implementation, so a
            // Visual Basic expression such as the message box text can use short type names from
            // any of them. Removing a namespace that an expression relies on makes that expression
            // fail to resolve when the activity is prepared.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] {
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
                    "MongoDB.Driver",
                    "MelleRo.MongoDB.Activities",
                    "UiPath.Shared.Activities",
                    "System.Reflection",
                    "System.Linq.Expressions",
                    "System.Runtime.Serialization",
                    "Microsoft.VisualBasic.CompilerServices",
                    "Microsoft",
                    "Microsoft.Win32.SafeHandles",
                    "System.Numerics",
                    "System.Net",
                    "System.Globalization",
                    "System.Configuration.Assemblies",
                    "System.ComponentModel",
                    "System.CodeDom.Compiler",
                    "System.Buffers",
                    "System.Buffers.Text",
                    "System.Buffers.Binary",
                    "System.Threading",
                    "System.Threading.Tasks",
                    "System.Threading.Tasks.Sources",
                    "System.Text",
                    "System.Text.Unicode",
                    "System.Security",
                    "System.Security.Principal",
                    "System.Security.Permissions",
                    "System.Security.Cryptography",
                    "System.Runtime",
                    "System.Runtime.Remoting",
                    "System.Runtime.ExceptionServices",
                    "System.Runtime.ConstrainedExecution",
                    "System.Runtime.Versioning",
                    "System.Runtime.Loader",
                    "System.Runtime.Intrinsics",
                    "System.Runtime.Intrinsics.Wasm",
                    "System.Runtime.Intrinsics.Arm",
                    "System.Runtime.Intrinsics.X86",
                    "System.Runtime.InteropServices",
                    "System.Runtime.InteropServices.ObjectiveC",
                    "System.Runtime.InteropServices.Marshalling",
                    "System.Runtime.InteropServices.ComTypes",
                    "System.Runtime.CompilerServices",
                    "System.Resources",
                    "System.Reflection.Metadata",
                    "System.Reflection.Emit",
                    "System.IO.Enumeration",
                    "System.Diagnostics.SymbolStore",
                    "System.Diagnostics.Contracts",
                    "System.Diagnostics.CodeAnalysis",
                    "System.Diagnostics.Tracing",
                    "System.Collections.Concurrent",
                    "Internal",
                    "System.CodeDom",
                    "Microsoft.CSharp",
                    "System.Linq.Expressions.Interpreter",
                    "System.Dynamic",
                    "System.ComponentModel.Design.Serialization",
                    "System.Text.RegularExpressions",
                    "System.Security.Authentication.ExtendedProtection",
                    "System.Timers",
                    "System.ComponentModel.Design",
                    "System.Xml.Schema",
                    "System.Xml.Xsl",
                    "System.Xml.Xsl.Runtime",
                    "System.Xml.XPath",
                    "System.Xml.Resolvers",
                    "System.Xml.Serialization",
                    "Microsoft.CodeAnalysis",
                    "Microsoft.CodeAnalysis.VisualBasic",
                    "Microsoft.CodeAnalysis.VisualBasic.Syntax",
                    "Microsoft.VisualBasic.FileIO",
                    "System.Security.Authentication",
                    "System.Net.Cache",
                    "System.Net.NetworkInformation",
                    "System.Net.Security",
                    "System.Net.Sockets"});
            // Lists the assemblies in which types named by those text expressions are looked up;
            // an imported namespace helps only if the assembly that defines its types also appears
            // here.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] {
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("netstandard")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("MongoDB.Driver")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("MongoDB.Driver.Core")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("MelleRo.MongoDB.Activities")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Cryptography")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Principal.Windows")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Diagnostics.Process")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.IO.MemoryMappedFiles")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.Win32.Registry")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.IO.Pipes")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("DnsClient")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.HttpListener")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.WebProxy")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.NameResolution")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.WebHeaderCollection")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.WebClient")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Requests")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.ServicePoint")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.CodeDom")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Threading.AccessControl")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Threading")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Threading.Tasks.Parallel")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Text.Encoding.CodePages")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Text.Encodings.Web")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.InteropServices")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Claims")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Cryptography.Pkcs")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Cryptography.ProtectedData")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Windows.Forms.Design")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.Immutable")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.CompilerServices.VisualC")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Windows.Forms")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Resources.Writer")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Diagnostics.StackTrace")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.Concurrent")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Text.RegularExpressions")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Security")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml.Linq")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.XPath.XDocument")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.CodeAnalysis.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.NetworkInformation")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Ping")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Sockets")},
                    new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")}});
            // Assigns the factory rather than a built tree. The runtime calls GetImplementation
            // when it needs the body, and each call produces new activity objects and a new
            // IdRefDictionary.
            this.Implementation = this.GetImplementation;
            // Registers a compiled-expression root built around this activity on this same
            // instance, so the runtime looks up the text expressions in the implementation through
            // that object.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_3f2bhmpclo.Main_Expressions(this));
        }
        /// <summary>
        /// Builds the tree from the innermost parts outward. The drop and the message box go into
        /// the handler Sequence, that Sequence becomes the action's handler, the action becomes the
        /// scope's Body, and the scope goes into the outer Sequence, which is returned. Each of
        /// these five activities is registered through Init once it is complete, so children are
        /// always recorded before the container that holds them.
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // Copies the constructor's entries into a new dictionary instead of reusing one. Each
            // call therefore starts from the constructor's entries alone, holds ids only for the
            // nodes of the tree being built now, and leaves the constructor's dictionary unchanged
            // by Init.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // This is the action run inside the MongoDB scope. Its one argument has the
            // MongoClient type, and its Handler is the Sequence built below.
            System.Activities.ActivityAction<MongoDB.Driver.MongoClient> _MongoDB_06_Suppression_collection_MongoDB = new System.Activities.ActivityAction<MongoDB.Driver.MongoClient>();
            // Declares the client argument; expressions inside the handler could refer to the
            // client by the name set next, though the steps here take their database and
            // collection from literals instead.
            System.Activities.DelegateInArgument<MongoDB.Driver.MongoClient> __handler = new System.Activities.DelegateInArgument<MongoDB.Driver.MongoClient>();
            __handler.Name = "MongoClient";
            // Binding the argument to the action is what puts it in scope for the handler's
            // expressions; an unbound DelegateInArgument could not be referenced there.
            _MongoDB_06_Suppression_collection_MongoDB.Argument = __handler;
            _MongoDB_06_Suppression_collection_MongoDB.DisplayName = "ActivityAction`1";
            // The handler body runs its children in the order they are added. The drop therefore
            // finishes before the message box is shown, and if the drop ends with an unhandled
            // fault the Sequence stops and the message box is skipped.
            System.Activities.Statements.Sequence __handler_Sequence_6 = new System.Activities.Statements.Sequence();
            // Takes the Sequence's live Activities collection, so adding to this reference adds to
            // the Sequence itself.
            System.Collections.ObjectModel.Collection<System.Activities.Activity> __handler_Sequence_6_Activities = __handler_Sequence_6.Activities;
            // Drops the named collection from the named database, both given as constant literals,
            // with TimeoutMS set to 60000. ContinueOnError is left null, so no value is bound and
            // the activity's own default decides what happens on failure.
            MelleRo.MongoDB.Activities.DropCollection __handler_Sequence_6_Activities_DropCollection_1 = new MelleRo.MongoDB.Activities.DropCollection() {
                ContinueOnError = null, 
                TimeoutMS = new System.Activities.InArgument<int>() {
                    Expression = new System.Activities.Expressions.Literal<int>() {
                        Value = 60000, 
                        DisplayName = "Literal<Int32>"}, EvaluationOrder = -1}, 
                Database = new System.Activities.InArgument<string>() {
                    Expression = new System.Activities.Expressions.Literal<string>() {
                        Value = "voitures", 
                        DisplayName = "Literal<String>"}, EvaluationOrder = -1}, 
                Collection = new System.Activities.InArgument<string>() {
                    Expression = new System.Activities.Expressions.Literal<string>() {
                        Value = "voitures_sport_FRA", 
                        DisplayName = "Literal<String>"}, EvaluationOrder = -1}, DisplayName = "Suppression de la collection 'voitures_sport_FRA'"};
            // Init records the drop under the id DropCollection_1 and returns the same object,
            // which is cast back to Activity for the Add.
            __handler_Sequence_6_Activities.Add((System.Activities.Activity)this.Init(__handler_Sequence_6_Activities_DropCollection_1, "DropCollection_1"));
            // This is a second reference to the same collection, so the next Add appends after the
            // drop rather than starting a new list.
            System.Collections.ObjectModel.Collection<System.Activities.Activity> __handler_Sequence_6_Activities0 = __handler_Sequence_6.Activities;
            // The message text is not a literal but a Visual Basic expression whose source is read
            // from the resources by key. It is evaluated at run time with the namespaces and
            // references set in the constructor. AutoCloseAfter is parsed with the invariant
            // culture, so the zero span it yields does not depend on regional settings. Buttons,
            // Caption, TopMost and ChosenButton are null, leaving them unbound.
            UiPath.Core.Activities.MessageBox __handler_Sequence_6_Activities_MessageBox_10 = new UiPath.Core.Activities.MessageBox() {
                Text = new System.Activities.InArgument<object>() {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv9"))}, 
                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                    Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                        Value = System.TimeSpan.Parse("00:00:00", System.Globalization.CultureInfo.InvariantCulture), 
                        DisplayName = "Literal<TimeSpan>"}, EvaluationOrder = -1}, Buttons = null, 
                Caption = null, 
                TopMost = null, 
                ChosenButton = null, DisplayName = "Affichage de la fin du traitement"};
            // Registered as MessageBox_10 after the drop's entry, matching its place as the second
            // step.
            __handler_Sequence_6_Activities0.Add((System.Activities.Activity)this.Init(__handler_Sequence_6_Activities_MessageBox_10, "MessageBox_10"));
            __handler_Sequence_6.DisplayName = "";
            // The Sequence is registered only now, after both children were added and recorded. It
            // then becomes what runs each time the action is invoked with a client.
            _MongoDB_06_Suppression_collection_MongoDB.Handler = (System.Activities.Activity)this.Init(__handler_Sequence_6, "Sequence_6");
            // This is the outermost activity returned to the runtime, and its only child is the
            // MongoDB scope.
            System.Activities.Statements.Sequence __ActivitySolution_Sequence_7 = new System.Activities.Statements.Sequence();
            System.Collections.ObjectModel.Collection<System.Activities.Activity> __ActivitySolution_Sequence_7_Activities = __ActivitySolution_Sequence_7.Activities;
            // The scope receives a constant connection string and takes the action built above as
            // its Body; the action's MongoClient-typed argument is what the scope passes when it
            // invokes that Body. ContinueOnError is again left null.
            MelleRo.MongoDB.Activities.MongoDBApplicationScope __ActivitySolution_Sequence_7_Activities_MongoDBApplicationScope_3 = new MelleRo.MongoDB.Activities.MongoDBApplicationScope() {
                ContinueOnError = null, 
                ConnectionString = new System.Activities.InArgument<string>() {
                    Expression = new System.Activities.Expressions.Literal<string>() {
                        Value = "mongodb://localhost:27017", 
                        DisplayName = "Literal<String>"}, EvaluationOrder = -1}, 
                Body = _MongoDB_06_Suppression_collection_MongoDB, DisplayName = "Scope MongoDB"};
            // The scope is the outer Sequence's only step, so running the outer Sequence means
            // running this one scope.
            __ActivitySolution_Sequence_7_Activities.Add((System.Activities.Activity)this.Init(__ActivitySolution_Sequence_7_Activities_MongoDBApplicationScope_3, "MongoDBApplicationScope_3"));
            // Display names are labels for designers and tracking. The ids passed to Init are
            // separate, and only those ids are stored in IdRefDictionary.
            __ActivitySolution_Sequence_7.DisplayName = "Suppression d\'une collection";
            // This is the last Init call: the root is recorded after the four other activities.
            // After this return, IdRefDictionary holds the five entries added here plus any copied
            // from the constructor dictionary.
            return (System.Activities.Activity)this.Init(__ActivitySolution_Sequence_7, "Sequence_7");
        }
        /// <summary>
        /// Holds node-to-id entries gathered during construction. It is kept apart from
        /// IdRefDictionary so that repeated GetImplementation calls each start from the same
        /// baseline.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {
            get; set;
        }
        /// <summary>
        /// Records a node built in the constructor and returns it unchanged so it can wrap an
        /// expression inline; recording the same node twice makes Add throw ArgumentException.
        /// </summary>
        private object InitFromConstructor(object node, string idRef) {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Maps each activity of the most recently built tree to its string id, for example the
        /// DropCollection object to DropCollection_1. It is replaced wholesale at the start of
        /// every GetImplementation call, so anyone holding the old dictionary keeps the previous
        /// tree's ids.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {
            get; set;
        }
        /// <summary>
        /// Registers a node under its id and returns the same object, which lets the builder
        /// register and add in one expression. It needs IdRefDictionary to be set first, which
        /// GetImplementation does on its first line; otherwise the Add call throws
        /// NullReferenceException.
        /// </summary>
        private object Init(object node, string idRef) {
            // Keys are the node objects, so two nodes may share an id string without error, but
            // adding one node twice throws ArgumentException.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
