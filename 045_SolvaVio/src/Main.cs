/*
 * Builds a workflow that connects to MongoDB, reads the collection names of the "voitures"
 * database into a string array, and runs an Assign once per name to set a display string. It then
 * shows that string in a message box. The constructor registers the imported namespaces, the
 * assembly references and a compiled-expression root for the Visual Basic expression texts. It
 * also makes GetImplementation the factory for the activity tree. GetImplementation copies the
 * constructor's id map, builds the variables and delegate bodies, and tags each activity with an
 * id through Init. That map must exist before any Init call.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Reflection;
using System.Resources;
using MelleRo.MongoDB.Activities;
using Microsoft.VisualBasic.Activities;
using MongoDB.Driver;
[assembly: AssemblyVersionAttribute("1.0.0.0")]
namespace SolvaVio
{
    /// <summary>
    /// Browsable and Category put this activity under a "SolvaVio" group where designers list
    /// activities by category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("SolvaVio")]
    public class Main : Activity
    {
        /// <summary>
        /// The keys "rv1" and "rv18" must exist under the base name "SolvaVio.Main". GetString
        /// returns null for a missing key, which would give a null default or expression text.
        /// </summary>
        private ResourceManager _rm = new ResourceManager("SolvaVio.Main", typeof(Main).GetTypeInfo().Assembly);
        /// <summary>
        /// Sets up expression resolution and the implementation factory. Nothing here builds the
        /// tree itself, so construction does not need the resource file.
        /// </summary>
        public Main()
        {
            // Created before any node can be registered through the constructor path.
            // GetImplementation copies it, so this dictionary must not be null when the tree is
            // built.
            this.ConstructorIdRefDictionary = new Dictionary<object, string>();
            // These namespaces are imported into the Visual Basic expression scope. Expression
            // texts such as the resource-held Assign value can then name types without full
            // qualification.
            TextExpression.SetNamespacesForImplementation(this, new String[]
            {
                "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation",
                "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System",
                "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data",
                "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml",
                "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup",
                "GlobalVariablesNamespace", "GlobalConstantsNamespace", "MongoDB.Driver", "MelleRo.MongoDB.Activities",
                "UiPath.Shared.Activities", "System.Reflection", "System.Linq.Expressions", "System.Runtime.Serialization",
                "Microsoft.VisualBasic.CompilerServices", "Microsoft", "Microsoft.Win32.SafeHandles", "System.Numerics",
                "System.Net", "System.Globalization", "System.Configuration.Assemblies", "System.ComponentModel",
                "System.CodeDom.Compiler", "System.Buffers", "System.Buffers.Text", "System.Buffers.Binary",
                "System.Threading", "System.Threading.Tasks", "System.Threading.Tasks.Sources", "System.Text",
                "System.Text.Unicode", "System.Security", "System.Security.Principal", "System.Security.Permissions",
                "System.Security.Cryptography", "System.Runtime", "System.Runtime.Remoting", "System.Runtime.ExceptionServices",
                "System.Runtime.ConstrainedExecution", "System.Runtime.Versioning", "System.Runtime.Loader", "System.Runtime.Intrinsics",
                "System.Runtime.Intrinsics.Wasm", "System.Runtime.Intrinsics.Arm", "System.Runtime.Intrinsics.X86", "System.Runtime.InteropServices",
                "System.Runtime.InteropServices.ObjectiveC", "System.Runtime.InteropServices.Marshalling", "System.Runtime.InteropServices.ComTypes", "System.Runtime.CompilerServices",
                "System.Resources", "System.Reflection.Metadata", "System.Reflection.Emit", "System.IO.Enumeration",
                "System.Diagnostics.SymbolStore", "System.Diagnostics.Contracts", "System.Diagnostics.CodeAnalysis", "System.Diagnostics.Tracing",
                "System.Collections.Concurrent", "Internal", "System.CodeDom", "Microsoft.CSharp",
                "System.Linq.Expressions.Interpreter", "System.Dynamic", "System.ComponentModel.Design.Serialization", "System.Text.RegularExpressions",
                "System.Security.Authentication.ExtendedProtection", "System.Timers", "System.ComponentModel.Design", "System.Xml.Schema",
                "System.Xml.Xsl", "System.Xml.Xsl.Runtime", "System.Xml.XPath", "System.Xml.Resolvers",
                "System.Xml.Serialization", "Microsoft.CodeAnalysis", "Microsoft.CodeAnalysis.VisualBasic", "Microsoft.CodeAnalysis.VisualBasic.Syntax",
                "Microsoft.VisualBasic.FileIO", "System.Security.Authentication", "System.Net.Cache", "System.Net.NetworkInformation",
                "System.Net.Security", "System.Net.Sockets"
            });
            // Each name becomes an AssemblyReference used to resolve types in the VB expressions.
            // MongoDB.Driver and MelleRo.MongoDB.Activities are needed for the MongoDB
            // activities used below.
            TextExpression.SetReferencesForImplementation(this, new String[]
            {
                "Microsoft.VisualBasic", "mscorlib", "PresentationCore", "PresentationFramework", "System", "System.Activities",
                "System.ComponentModel.TypeConverter", "System.Core", "System.Data", "System.Data.Common", "System.Data.DataSetExtensions",
                "System.Drawing", "System.Drawing.Common", "System.Drawing.Primitives", "System.Linq", "System.Net.Mail",
                "System.ObjectModel", "System.Private.CoreLib", "System.Xaml", "System.Xml", "System.Xml.Linq",
                "UiPath.System.Activities", "WindowsBase", "netstandard", "UiPath.Studio.Constants", "MongoDB.Driver",
                "MongoDB.Driver.Core", "MelleRo.MongoDB.Activities", "System.Reflection.DispatchProxy", "System.Reflection.TypeExtensions",
                "System.Reflection.Metadata", "System.Console", "System.Security.Permissions", "System.Configuration.ConfigurationManager",
                "System.ComponentModel", "System.Memory", "System.Private.Uri", "System.Private.ServiceModel", "System.Collections",
                "System.Collections.NonGeneric", "System.Linq.Expressions", "System.Private.DataContractSerialization",
                "System.Runtime.Serialization.Formatters", "System.Runtime.Serialization.Primitives", "Microsoft.VisualBasic.Forms",
                "Microsoft.VisualBasic.Core", "System.Security.Cryptography", "System.Security.Principal.Windows", "System.Diagnostics.Process",
                "System.IO.MemoryMappedFiles", "Microsoft.Win32.Registry", "System.IO.Pipes", "System.Runtime.Numerics", "DnsClient",
                "System.Net.Primitives", "System.Net.HttpListener", "System.Net.WebProxy", "System.Net.NameResolution",
                "System.Net.WebHeaderCollection", "System.Net.WebClient", "System.Net.Requests", "System.Net.ServicePoint",
                "System.ComponentModel.EventBasedAsync", "System.ComponentModel.Primitives", "System.CodeDom", "System.Threading.AccessControl",
                "System.Threading", "System.Threading.Tasks.Parallel", "System.Text.Encoding.CodePages", "System.Text.Encodings.Web",
                "System.Runtime.InteropServices", "System.Security.Claims", "System.Security.Cryptography.Pkcs",
                "System.Security.Cryptography.ProtectedData", "System.Windows.Forms.Design", "System.Collections.Immutable",
                "System.Runtime.CompilerServices.VisualC", "System.Windows.Forms", "System.Resources.Writer", "System.Diagnostics.StackTrace",
                "System.Collections.Concurrent", "System.Text.RegularExpressions", "System.Net.Security", "System.Private.Xml",
                "System.Private.Xml.Linq", "System.Xml.XPath.XDocument", "Microsoft.CodeAnalysis.VisualBasic", "System.Net.NetworkInformation",
                "System.Net.Ping", "System.Net.Sockets", "UiPath.Workflow"
            }.Select(name => new AssemblyReference() { AssemblyName = new AssemblyName(name) }).ToList());
            // The runtime gets the body by calling this delegate. Each call builds a new tree, so
            // no activity object is shared between two trees.
            this.Implementation = new System.Func<Activity>(this.GetImplementation);
            // Registers the object that supplies compiled forms of this workflow's expressions.
            // The Visual Basic texts below then do not have to be compiled when the workflow runs.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_k7ugc786d7.Main_Expressions(this));
        }
        /// <summary>
        /// Returns the root Sequence. Both variables are declared on that root so every nested
        /// activity and delegate handler can reach them by name.
        /// </summary>
        private Activity GetImplementation()
        {
            // Each call starts from a fresh copy of the constructor's map. The Init calls then add
            // only this tree's new nodes, and Dictionary.Add never meets a key left over from an
            // earlier call.
            this.IdRefDictionary = new Dictionary<Object, String>(this.ConstructorIdRefDictionary);
            // Holds the text shown at the end. It starts from the resource value "rv1". If the
            // database has no collections the loop body never runs, and the message box shows this
            // starting value unchanged.
            Variable<String> affichageListeCollections = new Variable<String>()
            {
                Name = "affichageListeCollections",
                Modifiers = VariableModifiers.None,
                Default = new Literal<String>() { DisplayName = "Literal<String>",
                Value = _rm.GetString("rv1")
            },
            };
            // Has no default and stays null until ListCollections writes to it. The ForEach reads
            // it afterwards, so the order of the steps in the scope body matters.
            Variable<String[]> listeCollections = new Variable<String[]>()
            {
                Name = "listeCollections",
                Modifiers = VariableModifiers.None,
            };
            // The loop body receives each collection name through the delegate argument named
            // "currentText". Visual Basic expressions in the handler can refer to the name only by
            // that exact spelling.
            ActivityAction<String> corpsBoucle = new ActivityAction<String>()
            {
                Argument = new DelegateInArgument<String>()
                {
                    Name = "currentText",
                },
                DisplayName = "ActivityAction`1",
            };
            // The body runs once per collection name. Its Assign always targets the same variable,
            // so the last run's value is what gets displayed, unless the "rv18" expression reads
            // affichageListeCollections itself and builds on it.
            corpsBoucle.Handler = (Activity)Init(new Sequence()
            {
                Activities = 
                {
                    (Activity)Init(new Assign()
                    {
                        To = new OutArgument<String>()
                        {
                            Expression = new VisualBasicReference<String>() { ExpressionText = "affichageListeCollections", DisplayName = "VisualBasicReference<String>" },
                            EvaluationOrder = -1,
                        },
                        Value = new InArgument<String>(new VisualBasicValue<String>(_rm.GetString("rv18"))),
                        DisplayName = "Construction de la liste à afficher",
                    }, "Assign_2"),
                },
                DisplayName = "Corps de la boucle",
            }, "Sequence_5");
            // The scope passes its MongoClient into its body through this argument. Activities
            // nested in the handler run while the scope is active.
            ActivityAction<MongoClient> corpsScope = new ActivityAction<MongoClient>()
            {
                Argument = new DelegateInArgument<MongoClient>()
                {
                    Name = "MongoClient",
                },
                DisplayName = "ActivityAction`1",
            };
            // Runs three steps in fixed order. The listing fills listeCollections, the loop reads
            // that array and rewrites affichageListeCollections, and the message box reads the
            // final text. Reordering them would hand the loop a null array or show the text before
            // it is built.
            corpsScope.Handler = (Activity)Init(new Sequence()
            {
                Activities = 
                {
                    (Activity)Init(new ListCollections()
                    {
                        ContinueOnError = null,
                        TimeoutMS = new InArgument<Int32>()
                        {
                            Expression = new Literal<Int32>() { DisplayName = "Literal<Int32>", Value = 60000 },
                            EvaluationOrder = -1,
                        },
                        Database = new InArgument<String>()
                        {
                            Expression = new Literal<String>() { DisplayName = "Literal<String>", Value = "voitures" },
                            EvaluationOrder = -1,
                        },
                        Options = null,
                        CollectionNames = new OutArgument<String[]>()
                        {
                            Expression = new VisualBasicReference<String[]>() { ExpressionText = "listeCollections", DisplayName = "VisualBasicReference<String[]>" },
                            EvaluationOrder = -1,
                        },
                        DisplayName = "Listage des noms des collections",
                    }, "ListCollections_3"),
                    (Activity)Init(new UiPath.Core.Activities.ForEach<String>()
                    {
                        Values = new InArgument<IEnumerable>(new VisualBasicValue<IEnumerable>("listeCollections")),
                        Body = corpsBoucle,
                        Condition = null,
                        MaxIterations = null,
                        CurrentIndex = null,
                        DisplayName = "Pour chaque collection",
                    }, "ForEach`1_2"),
                    (Activity)Init(new UiPath.Core.Activities.MessageBox()
                    {
                        Text = new InArgument<Object>(new VisualBasicValue<Object>("affichageListeCollections")),
                        AutoCloseAfter = new InArgument<TimeSpan>()
                        {
                            Expression = new Literal<TimeSpan>()
                            {
                                DisplayName = "Literal<TimeSpan>",
                                Value = (TimeSpan)TypeDescriptor.GetConverter(typeof(TimeSpan)).ConvertFromInvariantString("00:00:00"),
                            },
                            EvaluationOrder = -1,
                        },
                        Buttons = null,
                        Caption = null,
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = "Affichage du nom des collections",
                    }, "MessageBox_6"),
                },
                DisplayName = "Faire",
            }, "Sequence_6");
            // Opens the connection from a fixed connection string and runs corpsScope inside it.
            // ContinueOnError is left null, so that setting keeps whatever default the activity
            // uses.
            MongoDBApplicationScope mongoDBApplicationScopeDB = new MongoDBApplicationScope()
            {
                Body = corpsScope,
                ContinueOnError = null,
                ConnectionString = new InArgument<String>()
                {
                    Expression = new Literal<String>() { DisplayName = "Literal<String>", Value = "mongodb://localhost:27017" },
                    EvaluationOrder = -1,
                },
                DisplayName = "Scope MongoDB",
            };
            // The scope is the root's only child. Each Init call here and above registers one
            // distinct node, and registering the same object twice would make Dictionary.Add
            // throw.
            return (Activity)Init(new Sequence()
            {
                Variables = 
                {
                    affichageListeCollections,
                    listeCollections,
                },
                Activities = 
                {
                    (Activity)Init(mongoDBApplicationScopeDB, "MongoDBApplicationScope_3"),
                },
                DisplayName = "Listage des collections",
            }, "Sequence_7");
        }
        #region Dictionary
        /// <summary>
        /// Maps activity objects to their id strings for nodes registered while the constructor
        /// runs. GetImplementation seeds each new IdRefDictionary from it.
        /// </summary>
        internal Dictionary<Object, String> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Registers a node under an id and returns the node unchanged, so it can wrap an
        /// expression inline. Add throws if the same object is registered twice.
        /// </summary>
        private Object InitFromConstructor(Object node, String idRef)
        {
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Rebuilt on every GetImplementation call. It holds the ids of that call's tree on top of
        /// the constructor entries.
        /// </summary>
        internal Dictionary<Object, String> IdRefDictionary { get; set; }
        /// <summary>
        /// Wraps each activity inline in an initializer. It records the node's id and hands back
        /// the same object, cast back to Activity by the caller. A repeated node or a null node
        /// makes Add throw, and the call fails if IdRefDictionary has not been created yet.
        /// </summary>
        private Object Init(Object node, String idRef)
        {
            IdRefDictionary.Add(node, idRef);
            return node;
        }
        #endregion
    }
}
