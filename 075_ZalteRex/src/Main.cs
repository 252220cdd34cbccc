namespace ZalteRex {
    
    
    /// <summary>
    /// Makes the activity visible to design-time browsers and files it under the "ZalteRex"
    /// category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("ZalteRex")]
    public class Main : System.Activities.Activity {
        /// <summary>
        /// Resources are looked up under the base name "ZalteRex.Main" in this assembly. The end
        /// message's expression text is read from here with key "rv21" on every build.
        /// ResourceManager.GetString uses the current UI culture. It throws
        /// MissingManifestResourceException when no matching resource set is embedded.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("ZalteRex.Main", typeof(Main).Assembly);
        /// <summary>
        /// The constructor builds none of the body's activities. That tree only comes into being
        /// when GetImplementation runs. The work here falls into three groups in this order: id
        /// bookkeeping, the expression environment (namespace imports and assembly references), and
        /// then the implementation factory with its compiled-expression root.
        /// </summary>
        public Main() {
            // Created first so that InitFromConstructor, which calls Add on it, never meets a null
            // dictionary. It also gives GetImplementation a source to copy, since the Dictionary
            // copy constructor used there throws ArgumentNullException when handed null.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These namespaces become the imports for text expressions inside the implementation.
            // Type names written in Visual Basic expressions built by GetImplementation are looked
            // up through them, so a type can be named without its namespace. The list spans the
            // workflow, Visual Basic, UiPath and MongoDB namespaces plus many System ones.
            // Trimming it can stop an expression that relies on a short type name from resolving.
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
            // Pairs with the namespace list: these are the assemblies searched for the types
            // behind those imports when the text expressions are resolved. A namespace whose types
            // live only in an assembly that is absent from this array cannot supply them, even
            // though it is imported.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] {
                        new System.Activities.Expressions.AssemblyReference() {
                            // Each AssemblyName here is parsed from a bare simple name, with no
                            // version, culture or public key token. Which build of the assembly is
                            // bound is therefore left to the runtime's normal loading rules.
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
            // Assigns a factory rather than a finished tree. The workflow runtime calls this
            // delegate when it needs the activity's body, so the resource lookup for the last
            // message and every Init call happen then, not during construction. If the delegate
            // runs more than once, each run yields new activity objects and a freshly copied
            // IdRefDictionary.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Registers, through the standard CompiledExpressionInvoker API, an object of type
            // Main_Expressions constructed with this activity as the compiled-expression root of
            // the implementation. With a root registered, the runtime can look for precompiled
            // forms of the implementation's text expressions there instead of compiling the Visual
            // Basic text itself.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_rvqnj2awrc.Main_Expressions(this));
        }
        
        /// <summary>
        /// Returns the root Sequence of the body as one nested expression. Every activity that
        /// needs an id is wrapped in Init, which records it and hands the same object back, and a
        /// cast then restores the concrete type lost through Init's object return type. An argument
        /// is fully evaluated before the call that takes it, so children are registered before
        /// their parents. Here the ids go in as Find_1, MessageBox_9, Sequence_10, ForEach`1_3,
        /// MessageBox_10, Sequence_6, MongoDBApplicationScope_3 and then Sequence_7, eight in all.
        /// Literal, VisualBasicValue and argument objects never pass through Init and get no id.
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // Each build starts from a copy of the constructor's entries. Ids added during this
            // build therefore never change ConstructorIdRefDictionary, and entries left by an
            // earlier build are dropped along with the replaced dictionary. On the first build
            // this assignment is also what makes IdRefDictionary non-null before Init is first
            // reached.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // An outer Sequence owns listeDocuments and holds the MongoDB scope. The scope's Body
            // handler is a Sequence of Find, ForEach and the final MessageBox, in that order. Find
            // must stay first because ForEach reads listeDocuments, which only Find's result
            // writes; before that the variable holds its default, null. TimeoutMS 60000, the query
            // "{}" and the database and collection names are Literal constants fixed at build
            // time. Both AutoCloseAfter values are parsed from "00:00:00" by the invariant-culture
            // TimeSpan converter, giving TimeSpan.Zero. The final message text comes from
            // _rm.GetString("rv21") while the tree is built, not when the box appears.
            return ((System.Activities.Statements.Sequence)(this.Init(new System.Activities.Statements.Sequence {
                Variables = {
                    new System.Activities.Variable<string[]>() {
                        // This name links three places: the variable itself, the
                        // VisualBasicReference that receives Find's result and the
                        // VisualBasicValue feeding the ForEach all use the text "listeDocuments".
                        // They are matched by name when the expressions are resolved, so renaming
                        // it here without editing both expression strings breaks them. The same
                        // holds for the ForEach body argument "currentText", which the message
                        // expression names directly. Declaring the variable on the outermost
                        // Sequence puts it in scope for everything nested inside the MongoDB
                        // scope.
                        Name = "listeDocuments",
                        Modifiers = System.Activities.VariableModifiers.None}},
                Activities = {
                    ((MelleRo.MongoDB.Activities.MongoDBApplicationScope)(this.Init(new MelleRo.MongoDB.Activities.MongoDBApplicationScope() {
                        ContinueOnError = null,
                        ConnectionString = new System.Activities.InArgument<string>() {
                            Expression = new System.Activities.Expressions.Literal<string>() {
                                Value = "mongodb://localhost:27017",
                                Result = null,
                                DisplayName = "Literal<String>"},
                            EvaluationOrder = -1},
                        Body = new System.Activities.ActivityAction<MongoDB.Driver.MongoClient>() {
                            Argument = new System.Activities.DelegateInArgument<MongoDB.Driver.MongoClient>() {
                                Name = "MongoClient"},
                            DisplayName = "ActivityAction`1",
                            Handler = ((System.Activities.Statements.Sequence)(this.Init(new System.Activities.Statements.Sequence() {
                                Activities = {
                                    ((MelleRo.MongoDB.Activities.Find)(this.Init(new MelleRo.MongoDB.Activities.Find() {
                                        TimeoutMS = new System.Activities.InArgument<int>() {
                                            Expression = new System.Activities.Expressions.Literal<int>() {
                                                Value = 60000,
                                                Result = null,
                                                DisplayName = "Literal<Int32>"},
                                            EvaluationOrder = -1},
                                        Query = new System.Activities.InArgument<string>() {
                                            Expression = new System.Activities.Expressions.Literal<string>() {
                                                Value = "{}",
                                                Result = null,
                                                DisplayName = "Literal<String>"},
                                            EvaluationOrder = -1},
                                        Options = null,
                                        Result = new System.Activities.OutArgument<string[]>() {
                                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string[]>() {
                                                ExpressionText = "listeDocuments",
                                                Result = null,
                                                DisplayName = "VisualBasicReference<String[]>"},
                                            EvaluationOrder = -1},
                                        Collection = new System.Activities.InArgument<string>() {
                                            Expression = new System.Activities.Expressions.Literal<string>() {
                                                Value = "voitures_sport",
                                                Result = null,
                                                DisplayName = "Literal<String>"},
                                            EvaluationOrder = -1},
                                        Database = new System.Activities.InArgument<string>() {
                                            Expression = new System.Activities.Expressions.Literal<string>() {
                                                Value = "voitures",
                                                Result = null,
                                                DisplayName = "Literal<String>"},
                                            EvaluationOrder = -1},
                                        ContinueOnError = null,
                                        DisplayName = "Listage des documents de la collection"},
                                        "Find_1"))),
                                    ((UiPath.Core.Activities.ForEach<string>)(this.Init(new UiPath.Core.Activities.ForEach<string>() {
                                        Values = new System.Activities.InArgument<System.Collections.IEnumerable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>("listeDocuments")),
                                        Body = new System.Activities.ActivityAction<string>() {
                                            Argument = new System.Activities.DelegateInArgument<string>() {
                                                Name = "currentText"},
                                            DisplayName = "ActivityAction`1",
                                            Handler = ((System.Activities.Statements.Sequence)(this.Init(new System.Activities.Statements.Sequence() {
                                                Activities = {
                                                    ((UiPath.Core.Activities.MessageBox)(this.Init(new UiPath.Core.Activities.MessageBox() {
                                                        Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Contenu du document en cours : \" & currentText")),
                                                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                                                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                                                Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"))),
                                                                Result = null,
                                                                DisplayName = "Literal<TimeSpan>"},
                                                            EvaluationOrder = -1},
                                                        Buttons = null,
                                                        Caption = null,
                                                        TopMost = null,
                                                        ChosenButton = null,
                                                        DisplayName = "Affichage du document en cours"},
                                                        "MessageBox_9")))},
                                                DisplayName = "Corps"},
                                                "Sequence_10")))},
                                        Condition = null,
                                        MaxIterations = null,
                                        CurrentIndex = null,
                                        DisplayName = "Pour chaque document de la collection \'voitures\'"},
                                        "ForEach`1_3"))),
                                    ((UiPath.Core.Activities.MessageBox)(this.Init(new UiPath.Core.Activities.MessageBox() {
                                        Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(this._rm.GetString("rv21"))),
                                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                                Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"))),
                                                Result = null,
                                                DisplayName = "Literal<TimeSpan>"},
                                            EvaluationOrder = -1},
                                        Buttons = null,
                                        Caption = null,
                                        TopMost = null,
                                        ChosenButton = null,
                                        DisplayName = "Affichage de la fin du traitement"},
                                        "MessageBox_10")))},
                                DisplayName = ""},
                                "Sequence_6")))},
                        DisplayName = "Scope MongoDB"},
                        "MongoDBApplicationScope_3")))},
                DisplayName = "Sequence"},
                "Sequence_7")));
        }
        #region Dictionary to maintain the activity integer Ids.
        /// <summary>
        /// Ids recorded while the constructor runs, keyed by the node object itself.
        /// GetImplementation copies it at the start of every build, so it is the base set each
        /// build's IdRefDictionary begins with. Changes made to it after a build only show up in
        /// later builds.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {
            get;
            // The setter is internal, so code in this assembly can replace the dictionary. Setting
            // it to null makes the next GetImplementation throw ArgumentNullException at the copy
            // and makes InitFromConstructor throw NullReferenceException.
            set;
        }
        /// <summary>
        /// Records node under idRef in ConstructorIdRefDictionary and returns node unchanged. It
        /// can therefore wrap an object creation inside a larger expression, the same way Init does
        /// for build-time nodes. It must only run after the constructor has created the dictionary.
        /// </summary>
        private object InitFromConstructor(object node, string idRef) {
            // Dictionary.Add throws ArgumentException if node is already a key, so each node can
            // be registered at most once, and it throws ArgumentNullException for a null node. The
            // idRef value may repeat or be null, because values carry no such check.
            ConstructorIdRefDictionary.Add(node, idRef);
            // Handing back the argument lets the caller cast it straight to its concrete type
            // inside the same expression.
            return node;
        }
        /// <summary>
        /// Ids of the activities built by the latest GetImplementation run, mapping each node to a
        /// string such as "Find_1" or "MongoDBApplicationScope_3". The dictionary is replaced, not
        /// cleared, on every build. A reference obtained from an earlier build still points at that
        /// build's entries.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {
            get;
            // Because the setter is internal, other code in this assembly may swap the map. The
            // next build overwrites such a change, since GetImplementation assigns a new copy
            // before its first Init.
            set;
        }
        /// <summary>
        /// Build-time counterpart of InitFromConstructor: it adds node under idRef to
        /// IdRefDictionary and returns the same object. IdRefDictionary is never set in the
        /// constructor, so on the first build it is null until GetImplementation assigns it. That
        /// is why the copy has to come before any Init call in that method.
        /// </summary>
        private object Init(object node, string idRef) {
            // The same duplicate-key rule applies as in InitFromConstructor: registering one node
            // twice in a build throws ArgumentException and aborts the build. In GetImplementation
            // every node passed here is a newly created object used once, so each build makes
            // exactly eight Add calls with no repeated key.
            IdRefDictionary.Add(node, idRef);
            // The result is typed as object, so each call site in GetImplementation casts it, for
            // example to MelleRo.MongoDB.Activities.Find or UiPath.Core.Activities.MessageBox.
            // Casting to a type the node does not have would throw InvalidCastException while the
            // tree is being built.
            return node;
        }
        #endregion
    }
}
