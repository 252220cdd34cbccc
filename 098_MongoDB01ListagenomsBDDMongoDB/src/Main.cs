#pragma warning disable
namespace MongoDB_01_Listage_noms_BDD_MongoDB
{
    using global::System;

    using global::System.Collections.Generic;

    using global::System.Data;

    using global::System.Linq;

    using global::System.Xml.Linq;

    using global::UiPath.Core;

    using global::UiPath.Core.Activities.Storage;

    using global::GlobalVariablesNamespace;

    using global::GlobalConstantsNamespace;

    using global::MongoDB.Driver;

    using global::MelleRo.MongoDB.Activities;
    using global::UiPath.Shared.Activities;
    using global::System.Reflection;
    using global::System.ComponentModel;
    using global::System.Activities;
    using global::System.Activities.Statements;
    using global::System.Activities.Expressions;
    using global::System.Activities.Validation;
    using global::System.Activities.XamlIntegration;
    using global::Namespace_dd4vqi8h5b;
using global::UiPath.Core.Activities;

    /// <summary>
    /// Both attributes are component-model metadata read by tools that browse components:
    /// BrowsableAttribute(true) leaves the class visible to them and CategoryAttribute files it
    /// under the project-name category string. Neither changes what the workflow does at run time,
    /// so renaming the category only moves where the activity is listed.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("MongoDB_01_Listage_noms_BDD_MongoDB")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Looks up resources under the base name MongoDB_01_Listage_noms_BDD_MongoDB.Main in the
        /// assembly that contains Main. Creating the manager loads nothing; the only lookup is the
        /// GetString("rv22") call inside GetImplementation, whose result becomes the Visual Basic
        /// text for the second Assign in the loop. A missing resource file or key therefore
        /// surfaces when the tree is built, not when Main is constructed, and the base name has to
        /// match the embedded resource's name exactly.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("MongoDB_01_Listage_noms_BDD_MongoDB.Main", typeof(Main).Assembly);
        /// <summary>
        /// Runs once per Main instance and only prepares state used later; no activity objects are
        /// created here. ConstructorIdRefDictionary is created before anything else, and it must
        /// exist before the runtime first calls GetImplementation, which copies it.
        /// </summary>
        public Main()
        {
            // Starts empty, and the constructor adds no entries, so the copy made in
            // GetImplementation begins from an empty map in this class. Leaving it null would make
            // the Dictionary copy constructor in GetImplementation throw ArgumentNullException.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Lists the namespaces imported for the implementation's Visual Basic expressions, so
            // any expression text in the tree, including the one stored under rv22, can name types
            // from them unqualified, for example MongoClient through MongoDB.Driver. Removing an
            // entry breaks only the expressions that rely on an unqualified name it supplies.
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
            // Assemblies the VB expression texts may draw types from. The list includes
            // MongoDB.Driver, MongoDB.Driver.Core and MelleRo.MongoDB.Activities, so
            // expressions can name MongoClient and the MongoDB activities. Dropping an assembly
            // here makes any expression that uses its types fail to resolve.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] {
                    new System.Activities.Expressions.AssemblyReference() {
                        // Each reference is built from a simple assembly name only, with no
                        // version, culture or public key token, so it identifies the assembly by
                        // that name alone. Using a new package's types in an expression needs its
                        // assembly in this array and, for unqualified names, its namespace in the
                        // list above.
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("netstandard")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("MongoDB.Driver")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("MongoDB.Driver.Core")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("MelleRo.MongoDB.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Console")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Security.Cryptography")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Security.Principal.Windows")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Diagnostics.Process")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.IO.MemoryMappedFiles")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.Win32.Registry")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.IO.Pipes")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("DnsClient")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.HttpListener")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.WebProxy")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.NameResolution")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.WebHeaderCollection")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.WebClient")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.Requests")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.ServicePoint")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.CodeDom")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Threading.AccessControl")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Threading")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Threading.Tasks.Parallel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Text.Encoding.CodePages")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Text.Encodings.Web")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.InteropServices")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Security.Claims")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Security.Cryptography.Pkcs")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Security.Cryptography.ProtectedData")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Windows.Forms.Design")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Collections.Immutable")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.CompilerServices.VisualC")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Windows.Forms")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Resources.Writer")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Diagnostics.StackTrace")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Collections.Concurrent")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Text.RegularExpressions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.Security")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xml.XPath.XDocument")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.CodeAnalysis.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.NetworkInformation")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.Ping")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.Sockets")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")}});
            // Implementation is a Func<Activity>, so the tree is not built here: the workflow
            // runtime invokes GetImplementation when it needs this activity's body, and each
            // invocation returns a freshly built tree. The only thing a build leaves behind on
            // Main is the filled IdRefDictionary.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Registers a Main_Expressions built over this instance as the compiled-expression
            // root for the implementation; the runtime asks that object for precompiled forms of
            // the VisualBasicValue and VisualBasicReference texts in the tree.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Main_Expressions(this));
        }
        /// <summary>
        /// Builds and returns the whole workflow as one root Sequence. Trace with a server holding
        /// three databases: ListDatabases stores a three-element array in listeBDDMongoDB; the loop
        /// runs three times, taking numeroBDDMongoDB from 0 to 1, 2 and 3 and reassigning
        /// affichageListeBDDMongoDB on each pass from the rv22 expression; the first message box
        /// shows whatever that variable holds after the third pass, and the second shows the fixed
        /// closing line. If the array is empty the loop body never runs and the first box shows the
        /// default heading.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Resets the id map on every build to a copy of the constructor's entries, so entries
            // from an earlier build do not pile up and each build's nodes are mapped afresh. The
            // copy is a separate dictionary, so Init never alters ConstructorIdRefDictionary. This
            // line must run before the first Init call below, which writes into IdRefDictionary.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            return (Sequence)this.Init((new Sequence() {
                Variables = {
                    new Variable<string>() {
                    // All three variables use VariableModifiers.None, so they are not read-only
                    // and the Assign activities and ListDatabases may write them.
                    // affichageListeBDDMongoDB starts as the heading literal; numeroBDDMongoDB has
                    // no Default and so starts at 0, making the first loop pass set it to 1;
                    // listeBDDMongoDB is null until ListDatabases fills it through its Databases
                    // out-argument, with TimeoutMS set to 60000. The loop takes that array as a
                    // plain IEnumerable, so each name reaches the body as an object named
                    // currentText, and both message boxes get AutoCloseAfter as TimeSpan zero,
                    // parsed from "00:00:00".
                    Modifiers = VariableModifiers.None,
                    Name = "affichageListeBDDMongoDB",
                    Default = new Literal<string>() {
                    Value = "Listage du nom des BDD MongoDB :",
                    Result = null,
                    DisplayName = "Literal<String>"}},
                    new Variable<int>() {
                    Modifiers = VariableModifiers.None,
                    Name = "numeroBDDMongoDB"},
                    new Variable<string[]>() {
                    Modifiers = VariableModifiers.None,
                    Name = "listeBDDMongoDB"}},
                Activities = {
                    (System.Activities.Activity)this.Init((new MelleRo.MongoDB.Activities.MongoDBApplicationScope() {
                    Body = new System.Activities.ActivityAction<MongoDB.Driver.MongoClient>() {
                    Argument = new System.Activities.DelegateInArgument<MongoDB.Driver.MongoClient>() {
                    Name = "MongoClient"},
                    DisplayName = "ActivityAction`1",
                    Handler = (Sequence)this.Init((new Sequence() {
                    Activities = {
                    (System.Activities.Activity)this.Init((new MelleRo.MongoDB.Activities.ListDatabases() {
                    ContinueOnError = ((System.Activities.InArgument<bool>)null),
                    TimeoutMS = new System.Activities.InArgument<System.Int32>() {
                    Expression = new Literal<int>() {
                    Value = 60000,
                    Result = null,
                    DisplayName = "Literal<Int32>"}},
                    Databases = new System.Activities.OutArgument<System.String[]>() {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string[]>() {
                    ExpressionText = "listeBDDMongoDB",
                    Result = null,
                    DisplayName = "VisualBasicReference<String[]>"}},
                    DisplayName = "Liste des BDD MongoDB"}), "ListDatabases_2"),
                    (System.Activities.Activity)this.Init((new Sequence() {
                    Activities = {
                    (System.Activities.Activity)this.Init((new UiPath.Core.Activities.ForEach<object>() {
                    Values = new System.Activities.InArgument<System.Collections.IEnumerable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>("listeBDDMongoDB")),
                    Body = new System.Activities.ActivityAction<object>() {
                    Argument = new System.Activities.DelegateInArgument<object>() {
                    Name = "currentText"},
                    DisplayName = "ActivityAction`1",
                    Handler = (Sequence)this.Init((new Sequence() {
                    Activities = {
                    (System.Activities.Activity)this.Init((new Assign() {
                    To = new System.Activities.OutArgument<System.Int32>() {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>() {
                    ExpressionText = "numeroBDDMongoDB",
                    Result = null,
                    DisplayName = "VisualBasicReference<Int32>"}},
                    Value = new System.Activities.InArgument<System.Int32>((new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("numeroBDDMongoDB + 1"))),
                    DisplayName = "Incrémentation de la variable numeroCollection"}), "Assign_3"),
                    (System.Activities.Activity)this.Init((new Assign() {
                    To = new System.Activities.OutArgument<System.String>() {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>() {
                    ExpressionText = "affichageListeBDDMongoDB",
                    Result = null,
                    DisplayName = "VisualBasicReference<String>"}},
                    Value = new System.Activities.InArgument<System.String>((new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv22")))),
                    DisplayName = "Construction de la liste à afficher"}), "Assign_4")},
                    DisplayName = "Body"}), "Sequence_14")},
                    Condition = ((System.Activities.Activity<bool>)null),
                    MaxIterations = ((System.Activities.InArgument<int>)null),
                    CurrentIndex = ((System.Activities.OutArgument<int>)null),
                    DisplayName = "Pour chaque BDD MongoDB"}), "ForEach`1_3"),
                    (System.Activities.Activity)this.Init((new UiPath.Core.Activities.MessageBox() {
                    Text = new System.Activities.InArgument<System.Object>((new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("affichageListeBDDMongoDB"))),
                    AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                    Expression = new Literal<TimeSpan>() {
                    Value = (TimeSpan)global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"),
                    Result = null,
                    DisplayName = "Literal<TimeSpan>"}},
                    Buttons = ((System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>)null),
                    Caption = ((System.Activities.InArgument<System.String>)null),
                    TopMost = ((System.Activities.InArgument<System.Boolean>)null),
                    ChosenButton = ((System.Activities.OutArgument<System.String>)null),
                    DisplayName = "Affichage du nom des BDD MongoDB"}), "MessageBox_8"),
                    (System.Activities.Activity)this.Init((new UiPath.Core.Activities.MessageBox() {
                    Text = new System.Activities.InArgument<System.Object>((new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Fin du listage du nom des BDD MongoDB\""))),
                    AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                    Expression = new Literal<TimeSpan>() {
                    Value = (TimeSpan)global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"),
                    Result = null,
                    DisplayName = "Literal<TimeSpan>"}},
                    Buttons = ((System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>)null),
                    Caption = ((System.Activities.InArgument<System.String>)null),
                    TopMost = ((System.Activities.InArgument<System.Boolean>)null),
                    ChosenButton = ((System.Activities.OutArgument<System.String>)null),
                    DisplayName = "Message de fin de traitement"}), "MessageBox_9")},
                    DisplayName = ""}), "Sequence_15")},
                    DisplayName = ""}), "Sequence_16")},
                    ConnectionString = new System.Activities.InArgument<System.String>() {
                    Expression = new Literal<string>() {
                    Value = "mongodb://localhost:27017",
                    Result = null,
                    DisplayName = "Literal<String>"}},
                    DisplayName = "Scope de l'application MongoDB",
                    ContinueOnError = ((System.Activities.InArgument<bool>)null)}), "MongoDBApplicationScope_4")},
                DisplayName = "Sequence"}), "Sequence_17");
            
        }
        #region Dictionary to maintain the activity design-time information.
        /// <summary>
        /// Id map that InitFromConstructor adds to; the constructor creates it empty, and
        /// GetImplementation copies it into IdRefDictionary at the start of every build. Keys are
        /// node objects compared with the default Dictionary equality for object, and values are
        /// the id strings.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary
        {
            // Auto-implemented, so the backing field is null until the constructor assigns a new
            // dictionary.
            get;
            // The setter is internal, so code elsewhere in the assembly can replace the map; a
            // replacement takes effect at the next GetImplementation call, since that is where the
            // map is copied, and a null replacement makes that copy throw.
            set;
        }

        /// <summary>
        /// Records idRef for node in ConstructorIdRefDictionary and hands node back unchanged, so a
        /// call can wrap an expression inline the way Init does. It works only after the
        /// constructor has created the map; before that, the Add call meets a null dictionary and
        /// throws NullReferenceException.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add rejects a node already present with ArgumentException and a null node
            // with ArgumentNullException, so each node object can be registered once in this map.
            ConstructorIdRefDictionary.Add(node, idRef);
            // Returned as object, so a caller needs a cast to get back the concrete activity type.
            return node;
        }
        #endregion

        #region Dictionary to maintain the activity design-time information.
        /// <summary>
        /// Per-build id map, replaced at the start of each GetImplementation call by a copy of
        /// ConstructorIdRefDictionary and then filled by Init as the tree is created. After a build
        /// it holds one entry per activity passed through Init, eleven in the tree above, plus
        /// whatever the constructor map held.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary
        {
            get;
            // In this class it is assigned only in GetImplementation, so it stays null until the
            // first build.
            set;
        }

        /// <summary>
        /// Registers node with its id in the current build's map and returns the same object, which
        /// lets GetImplementation nest registration inside object initializers.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Throws NullReferenceException if called before GetImplementation has assigned
            // IdRefDictionary, ArgumentException if the same node object is registered twice in
            // one build, and ArgumentNullException for a null node. Two nodes may share an id
            // string, since only keys must be unique.
            IdRefDictionary.Add(node, idRef);
            // The caller casts the returned object back, for example to Sequence for the root and
            // for the loop body.
            return node;
        }
        #endregion
    }
}
#pragma warning restore
