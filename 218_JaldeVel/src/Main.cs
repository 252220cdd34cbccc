/*
 * Builds a workflow activity that connects to a MongoDB server on the local machine, reads the
 * documents of collection voitures_sport in database voitures, and appends them as lines to
 * voitures_sport_sauvegarde.json, with an opening bracket line first and a closing bracket line
 * last. The constructor registers the namespace imports, the assembly references and the compiled
 * expression root that the Visual Basic expression texts need. It then sets Implementation to
 * GetImplementation, which the runtime calls to build the activity tree. That tree is a root
 * sequence holding the shared variables, a MongoDB scope whose body queries, counts and loops, and
 * a per-document loop body that decides whether a comma line follows each document. The loop body
 * makes that choice by comparing compteurDocuments with nombreDocuments. Init and
 * InitFromConstructor record each activity they are given under a string id.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Activities;
using System.Activities.Statements;
using System.Activities.Expressions;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Xml;
using System.Xml.Linq;
using System.Collections.ObjectModel;
using Microsoft.VisualBasic.Activities;
using System.Net.Mail;
using System.Data.SqlClient;
using Microsoft.CSharp.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Core.Activities.Storage;
using UiPath.Orchestrator.Client.Models;
using UiPath.Testing;
using UiPath.Testing.Activities.Api.Models;
using UiPath.Testing.Activities.Models;
using UiPath.Testing.Enums;
using System.ComponentModel;
using System.Resources;
using System.Reflection;
using MongoDB.Driver;
using MelleRo.MongoDB.Activities;
using UiPath.Shared.Activities;

namespace JaldeVel
{
    /// <summary>
    /// Makes the activity visible in the designer and lists it under the category "JaldeVel".
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("JaldeVel")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Reads resources named "JaldeVel.Main" from this assembly. The workflow takes several
        /// expression texts and display names from it by key. GetObject returns null for a missing
        /// key, and the string cast keeps that null. Every key used here (rv11, rv13, rv17, rv26,
        /// rv37, rv38, rv41, rv46, rv48, rv49) must therefore exist in that resource.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("JaldeVel.Main", typeof(Main).Assembly);
        /// <summary>
        /// Prepares what the runtime needs before any activity tree exists: the dictionary that
        /// GetImplementation later copies, the names and assemblies that the expression texts
        /// resolve against, the factory delegate for the tree, and the source of compiled
        /// expressions. It creates no workflow activities itself. The tree is only built when the
        /// runtime invokes the Implementation delegate assigned near the end.
        /// </summary>
        public Main()
        {
            // Must come first in the constructor. InitFromConstructor adds to this dictionary, and
            // GetImplementation copies it with the Dictionary copy constructor, which throws
            // ArgumentNullException if it is null. Because it starts empty, each tree's copy holds
            // only the entries added during construction.
            this.ConstructorIdRefDictionary = new Dictionary<object, string>();
            // These imports decide which unqualified names the Visual Basic expression texts in
            // the tree can reach, including the texts read from resources. For example, a String
            // array has no Count member of its own in Visual Basic, so listeDocuments.Count
            // resolves to the LINQ Enumerable.Count extension through the System.Linq import and
            // is called without parentheses. If an import that some expression relies on is
            // removed, that expression no longer resolves.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(new [] {"System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation", "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "MongoDB.Driver", "MelleRo.MongoDB.Activities", "UiPath.Shared.Activities", "System.Reflection", "System.Linq.Expressions", "System.Runtime.Serialization", "Microsoft.VisualBasic.CompilerServices", "Microsoft", "Microsoft.Win32.SafeHandles", "System.Numerics", "System.Net", "System.Globalization", "System.Configuration.Assemblies", "System.ComponentModel", "System.CodeDom.Compiler", "System.Buffers", "System.Buffers.Text", "System.Buffers.Binary", "System.Threading", "System.Threading.Tasks", "System.Threading.Tasks.Sources", "System.Text", "System.Text.Unicode", "System.Security", "System.Security.Principal", "System.Security.Permissions", "System.Security.Cryptography", "System.Runtime", "System.Runtime.Remoting", "System.Runtime.ExceptionServices", "System.Runtime.ConstrainedExecution", "System.Runtime.Versioning", "System.Runtime.Loader", "System.Runtime.Intrinsics", "System.Runtime.Intrinsics.Wasm", "System.Runtime.Intrinsics.Arm", "System.Runtime.Intrinsics.X86", "System.Runtime.InteropServices", "System.Runtime.InteropServices.ObjectiveC", "System.Runtime.InteropServices.Marshalling", "System.Runtime.InteropServices.ComTypes", "System.Runtime.CompilerServices", "System.Resources", "System.Reflection.Metadata", "System.Reflection.Emit", "System.IO.Enumeration", "System.Diagnostics.SymbolStore", "System.Diagnostics.Contracts", "System.Diagnostics.CodeAnalysis", "System.Diagnostics.Tracing", "System.Collections.Concurrent", "Internal", "System.CodeDom", "Microsoft.CSharp", "System.Linq.Expressions.Interpreter", "System.Dynamic", "System.ComponentModel.Design.Serialization", "System.Text.RegularExpressions", "System.Security.Authentication.ExtendedProtection", "System.Timers", "System.ComponentModel.Design", "System.Xml.Schema", "System.Xml.Xsl", "System.Xml.Xsl.Runtime", "System.Xml.XPath", "System.Xml.Resolvers", "System.Xml.Serialization", "Microsoft.CodeAnalysis", "Microsoft.CodeAnalysis.VisualBasic", "Microsoft.CodeAnalysis.VisualBasic.Syntax", "Microsoft.VisualBasic.FileIO", "System.Security.Authentication", "System.Net.Cache", "System.Net.NetworkInformation", "System.Net.Security", "System.Net.Sockets", "UiPath.Platform.ResourceHandling", "UiPath.Web.Activities.JSON.Models", "Newtonsoft.Json.Linq", "Newtonsoft.Json", "System.Collections.Specialized", "UiPath.Web.Activities", "UiPath.Platform"}));
            // The assembly references tell the expression services where the types behind the
            // imported namespaces are defined. An import in the list above only helps if the
            // assembly that declares it is named here. MongoDB.Driver supplies the MongoClient
            // type of the scope's delegate argument, and MelleRo.MongoDB.Activities supplies the
            // Find and scope activities. The message box, file and loop activities of
            // UiPath.Core.Activities are also used by the tree, so their assembly must stay listed
            // too.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new [] {
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("netstandard") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("MongoDB.Driver") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("MongoDB.Driver.Core") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("MelleRo.MongoDB.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Cryptography") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Principal.Windows") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Diagnostics.Process") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.IO.MemoryMappedFiles") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.Win32.Registry") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.IO.Pipes") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("DnsClient") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Primitives") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.HttpListener") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.WebProxy") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.NameResolution") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.WebHeaderCollection") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.WebClient") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Requests") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.ServicePoint") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.CodeDom") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Threading.AccessControl") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Threading") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Threading.Tasks.Parallel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Text.Encoding.CodePages") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Text.Encodings.Web") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.InteropServices") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Claims") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Cryptography.Pkcs") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Cryptography.ProtectedData") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Windows.Forms.Design") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.Immutable") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.CompilerServices.VisualC") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Windows.Forms") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Resources.Writer") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Diagnostics.StackTrace") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.Concurrent") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Text.RegularExpressions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Security") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml.Linq") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.XPath.XDocument") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.CodeAnalysis.VisualBasic") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.NetworkInformation") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Ping") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Sockets") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Web.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Newtonsoft.Json") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.Specialized") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.SqlClient") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Parallel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Queryable") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.CodedWorkflows") }}));
            // Assigns the method as a Func<Activity> delegate without calling it.
            // System.Activities invokes the delegate when it needs the implementation tree. Each
            // invocation builds new activity objects and a new IdRefDictionary, so no node is
            // shared between two trees.
            this.Implementation = this.GetImplementation;
            // Registers a Namespace_ozjw2h2iey.Main_Expressions instance, constructed with this
            // activity, as the compiled expression root of the implementation. The runtime can
            // then obtain the tree's Visual Basic value and reference expressions from it instead
            // of compiling their texts at run time.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_ozjw2h2iey.Main_Expressions(this));
        }
        /// <summary>
        /// Builds the tree from the inside out. The per-document handler comes first, then the
        /// scope handler that loops over it, and last the root sequence that owns the shared
        /// variables and holds the scope. A handler must exist before the activity that takes it as
        /// Body or is assigned to. Most nodes pass through Init with an id string on the way. The
        /// returned root sequence is what the runtime schedules when Main runs.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Reseeds the per-tree dictionary from the constructor entries on every call. Without
            // this fresh copy, a second call would add nodes to a map that still holds the first
            // tree's nodes. With it, the new tree sees only its own nodes plus the constructor
            // entries, and the constructor dictionary itself stays unchanged.
            this.IdRefDictionary = new Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Receives the Find result, one string per matching document. It has no default, so it
            // is null until Find writes it. Count and the ForEach read it only after that step, in
            // the scope handler's sequence.
            System.Activities.Variable<string[]> listeDocuments = new System.Activities.Variable<string[]>()
            {
                Name = @"listeDocuments"
            };
            // Holds the one-based position of the document being handled. It is 0 when the root
            // sequence starts and is raised by 1 at the start of each loop pass, so during the
            // pass for the k-th document it equals k. With three documents it takes the values 1,
            // 2 and 3 in turn, and it is never reset between passes.
            System.Activities.Variable<int> compteurDocuments = new System.Activities.Variable<int>()
            {
                Name = @"compteurDocuments",
                Default = new System.Activities.Expressions.Literal<int>() { Value = 0, DisplayName = @"Literal<Int32>" }
            };
            // Holds the total number of documents, set once from listeDocuments.Count right after
            // Find and before the loop starts. The loop body compares the counter with it to tell
            // the last document from the others. For an empty result it stays 0 and the loop body
            // never runs.
            System.Activities.Variable<int> nombreDocuments = new System.Activities.Variable<int>()
            {
                Name = @"nombreDocuments",
                Default = new System.Activities.Expressions.Literal<int>() { Value = 0, DisplayName = @"Literal<Int32>" }
            };
            // The delegate that the MongoDB scope runs as its body, receiving a MongoClient
            // through the argument named MongoClient. Expressions inside the handler can use that
            // name to reach the client. The handler is attached further down, once all of its
            // inner activities have been built.
            System.Activities.ActivityAction<MongoDB.Driver.MongoClient> mongoClientAction = new System.Activities.ActivityAction<MongoDB.Driver.MongoClient>()
            {
                Argument = new System.Activities.DelegateInArgument<MongoDB.Driver.MongoClient>()
                {
                    Name = @"MongoClient"
                },
                DisplayName = @"ActivityAction`1",
            };
            // The loop body, run once for each element of listeDocuments. The ForEach passes the
            // current string in through the argument named currentText, which the message box
            // shows and which the handler's other expressions can read. The ForEach in the scope
            // handler takes this delegate as its Body.
            System.Activities.ActivityAction<string> currentTextAction = new System.Activities.ActivityAction<string>()
            {
                Argument = new System.Activities.DelegateInArgument<string>()
                {
                    Name = @"currentText"
                },
                DisplayName = @"ActivityAction`1",
            };
            // Declared on the per-document sequence rather than on the root, so it is in scope
            // only within one pass of the loop body. A new instance exists each time that sequence
            // runs.
            System.Activities.Variable<string> documentExport = new System.Activities.Variable<string>()
            {
                Name = @"documentExport"
            };
            // The output depends on this order of steps: raise the counter, show currentText,
            // append the line built from the rv37 expression, then append a comma line unless this
            // is the last document. The counter must be raised before the If; otherwise the test
            // would use the previous position and the last document would also get a comma. With
            // nombreDocuments = 2: on pass one the counter is 1, 1 < 2, so a comma line follows.
            // On pass two the counter is 2, 2 < 2 is false, so the empty Sinon branch runs and no
            // comma follows.
            currentTextAction.Handler = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
            {
                Variables =
                {
                    documentExport
                },
                Activities =
                {
                    (System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign()
                    {
                        To = new System.Activities.OutArgument<int>()
                        {
                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>()
                            {
                                ExpressionText = @"compteurDocuments",
                                DisplayName = @"VisualBasicReference<Int32>"
                            }
                        },
                        Value = new System.Activities.InArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>(@"compteurDocuments + 1")),
                        DisplayName = @"Incrémentation du compteur d'enregistrement"
                    }, @"Assign_3"),
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox()
                    {
                        Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(@"currentText")),
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                        {
                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = System.TimeSpan.Parse("00:00:00"), DisplayName = @"Literal<TimeSpan>" }
                        },
                        Buttons = null,
                        Caption = null,
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = @"Affichage document avant retraitement"
                    }, @"MessageBox_18"),
                    (UiPath.Core.Activities.AppendLine)this.Init(new UiPath.Core.Activities.AppendLine()
                    {
                        FileName = new System.Activities.InArgument<string>()
                        {
                            Expression = new System.Activities.Expressions.Literal<string>() { Value = @"voitures_sport_sauvegarde.json", DisplayName = @"Literal<String>" }
                        },
                        File = null,
                        Encoding = null,
                        Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>((string)_rm.GetObject("rv37"))),
                        UseDefaultEncoding = new System.Activities.InArgument<bool>()
                        {
                            Expression = new System.Activities.Expressions.Literal<bool>() { Value = false, DisplayName = @"Literal<Boolean>" }
                        },
                        ContinueOnError = null,
                        DisplayName = (string)_rm.GetObject("rv38")
                    }, @"AppendLine_3"),
                    (System.Activities.Statements.If)this.Init(new System.Activities.Statements.If()
                    {
                        Condition = new System.Activities.InArgument<bool>(new Microsoft.VisualBasic.Activities.VisualBasicValue<bool>(@"compteurDocuments < nombreDocuments")),
                        Then = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
                        {
                            Activities =
                            {
                                (UiPath.Core.Activities.AppendLine)this.Init(new UiPath.Core.Activities.AppendLine()
                                {
                                    FileName = new System.Activities.InArgument<string>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<string>() { Value = @"voitures_sport_sauvegarde.json", DisplayName = @"Literal<String>" }
                                    },
                                    File = null,
                                    Encoding = null,
                                    Text = new System.Activities.InArgument<string>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<string>() { Value = @",", DisplayName = @"Literal<String>" }
                                    },
                                    UseDefaultEncoding = new System.Activities.InArgument<bool>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<bool>() { Value = false, DisplayName = @"Literal<Boolean>" }
                                    },
                                    ContinueOnError = null,
                                    DisplayName = (string)_rm.GetObject("rv41")
                                }, @"AppendLine_5"),
                            },
                            DisplayName = @"Alors"
                        }, @"Sequence_17"),
                        Else = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
                        {
                            DisplayName = @"Sinon",
                        }, @"Sequence_18"),
                        DisplayName = @"Si pas dernier document"
                    }, @"If_1")
                },
                DisplayName = @"Corps"
            }, @"Sequence_10");
            // Runs inside the MongoDB scope and fixes the layout of the file. It deletes the
            // resource given by the rv11 expression, writes a [ line, queries, counts, loops, and
            // finally writes a ] line. The Delete has ContinueOnError set to true, so a failure
            // there does not stop the run. Find applies the filter {} to collection voitures_sport
            // of database voitures, which matches every document, with a timeout of 60000 ms, that
            // is 60 seconds. nombreDocuments has to be set before the loop, because every pass
            // compares against it. For an empty result, only the [ and ] lines are appended.
            mongoClientAction.Handler = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
            {
                Activities =
                {
                    (UiPath.Core.Activities.Delete)this.Init(new UiPath.Core.Activities.Delete()
                    {
                        Path = null,
                        ResourceFile = new System.Activities.InArgument<UiPath.Platform.ResourceHandling.ILocalResource>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Platform.ResourceHandling.ILocalResource>((string)_rm.GetObject("rv11"))),
                        ContinueOnError = new System.Activities.InArgument<bool>()
                        {
                            Expression = new System.Activities.Expressions.Literal<bool>() { Value = true, DisplayName = @"Literal<Boolean>" }
                        },
                        DisplayName = (string)_rm.GetObject("rv13")
                    }, @"Delete_1"),
                    (UiPath.Core.Activities.AppendLine)this.Init(new UiPath.Core.Activities.AppendLine()
                    {
                        FileName = new System.Activities.InArgument<string>()
                        {
                            Expression = new System.Activities.Expressions.Literal<string>() { Value = @"voitures_sport_sauvegarde.json", DisplayName = @"Literal<String>" }
                        },
                        File = null,
                        Encoding = null,
                        Text = new System.Activities.InArgument<string>()
                        {
                            Expression = new System.Activities.Expressions.Literal<string>() { Value = @"[", DisplayName = @"Literal<String>" }
                        },
                        UseDefaultEncoding = new System.Activities.InArgument<bool>()
                        {
                            Expression = new System.Activities.Expressions.Literal<bool>() { Value = false, DisplayName = @"Literal<Boolean>" }
                        },
                        ContinueOnError = null,
                        DisplayName = (string)_rm.GetObject("rv17")
                    }, @"AppendLine_2"),
                    (MelleRo.MongoDB.Activities.Find)this.Init(new MelleRo.MongoDB.Activities.Find()
                    {
                        ContinueOnError = null,
                        TimeoutMS = new System.Activities.InArgument<int>()
                        {
                            Expression = new System.Activities.Expressions.Literal<int>() { Value = 60000, DisplayName = @"Literal<Int32>" }
                        },
                        Query = new System.Activities.InArgument<string>()
                        {
                            Expression = new System.Activities.Expressions.Literal<string>() { Value = @"{}", DisplayName = @"Literal<String>" }
                        },
                        Options = null,
                        Result = new System.Activities.OutArgument<string[]>()
                        {
                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string[]>()
                            {
                                ExpressionText = @"listeDocuments",
                                DisplayName = @"VisualBasicReference<String[]>"
                            }
                        },
                        Collection = new System.Activities.InArgument<string>()
                        {
                            Expression = new System.Activities.Expressions.Literal<string>() { Value = @"voitures_sport", DisplayName = @"Literal<String>" }
                        },
                        Database = new System.Activities.InArgument<string>()
                        {
                            Expression = new System.Activities.Expressions.Literal<string>() { Value = @"voitures", DisplayName = @"Literal<String>" }
                        },
                        DisplayName = @"Listage des documents de la collection"
                    }, @"Find_1"),
                    (System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign()
                    {
                        To = new System.Activities.OutArgument<int>()
                        {
                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>()
                            {
                                ExpressionText = @"nombreDocuments",
                                DisplayName = @"VisualBasicReference<Int32>"
                            }
                        },
                        Value = new System.Activities.InArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>(@"listeDocuments.Count")),
                        DisplayName = @"Définition du nombre de documents"
                    }, @"Assign_2"),
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox()
                    {
                        Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>((string)_rm.GetObject("rv26"))),
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                        {
                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = System.TimeSpan.Parse("00:00:00"), DisplayName = @"Literal<TimeSpan>" }
                        },
                        Buttons = null,
                        Caption = null,
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = @"Affichage du nombre de documents"
                    }, @"MessageBox_15"),
                    (UiPath.Core.Activities.ForEach<string>)this.Init(new UiPath.Core.Activities.ForEach<string>()
                    {
                        Values = new System.Activities.InArgument<System.Collections.IEnumerable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>(@"listeDocuments")),
                        Body = currentTextAction,
                        Condition = null,
                        MaxIterations = null,
                        CurrentIndex = null,
                        DisplayName = (string)_rm.GetObject("rv46")
                    }, @"ForEach`1_3"),
                    (UiPath.Core.Activities.AppendLine)this.Init(new UiPath.Core.Activities.AppendLine()
                    {
                        FileName = new System.Activities.InArgument<string>()
                        {
                            Expression = new System.Activities.Expressions.Literal<string>() { Value = @"voitures_sport_sauvegarde.json", DisplayName = @"Literal<String>" }
                        },
                        File = null,
                        Encoding = null,
                        Text = new System.Activities.InArgument<string>()
                        {
                            Expression = new System.Activities.Expressions.Literal<string>() { Value = @"]", DisplayName = @"Literal<String>" }
                        },
                        UseDefaultEncoding = new System.Activities.InArgument<bool>()
                        {
                            Expression = new System.Activities.Expressions.Literal<bool>() { Value = false, DisplayName = @"Literal<Boolean>" }
                        },
                        ContinueOnError = null,
                        DisplayName = (string)_rm.GetObject("rv48")
                    }, @"AppendLine_4"),
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox()
                    {
                        Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>((string)_rm.GetObject("rv49"))),
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                        {
                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = System.TimeSpan.Parse("00:00:00"), DisplayName = @"Literal<TimeSpan>" }
                        },
                        Buttons = null,
                        Caption = null,
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = @"Affichage de la fin du traitement"
                    }, @"MessageBox_10")
                },
                DisplayName = @"Faire"
            }, @"Sequence_6");
            return (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
            {
                Variables =
                {
                    listeDocuments,
                    compteurDocuments,
                    nombreDocuments
                },
                Activities =
                {
                    (MelleRo.MongoDB.Activities.MongoDBApplicationScope)this.Init(new MelleRo.MongoDB.Activities.MongoDBApplicationScope()
                    {
                        Body = mongoClientAction,
                        ContinueOnError = null,
                        ConnectionString = new System.Activities.InArgument<string>()
                        {
                            Expression = new System.Activities.Expressions.Literal<string>() { Value = @"mongodb://localhost:27017", DisplayName = @"Literal<String>" }
                        },
                        DisplayName = @"Scope MongoDB"
                    }, @"MongoDBApplicationScope_3"),
                },
                DisplayName = @"Export des documents"
            }, @"Sequence_7");
        }
        /// <summary>
        /// Node-to-id entries collected during construction through InitFromConstructor.
        /// GetImplementation only copies it and never changes it, so its entries appear in every
        /// tree's IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Records an object created during construction under its id and returns the same object,
        /// so a call can wrap an object initializer inline. The dictionary must already exist,
        /// which the first line of the constructor ensures.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same object is registered twice, so
            // each object can pass through here once per Main instance.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Node-to-id map for the tree currently being built, replaced with a new copy at the start
        /// of each GetImplementation call. Keys are the activity objects themselves, and the values
        /// are ids such as Sequence_7 or If_1. All ids passed in the shown tree are distinct.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Does the same as InitFromConstructor, but for nodes built in GetImplementation: it adds
        /// the node with its id and hands back the node unchanged. The return type is object, which
        /// is why every call site casts the result back to the concrete activity type before using
        /// it in an initializer or assigning it to a Handler.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException on a repeated key, so a node may pass
            // through Init only once per tree. Reusing one activity object in two places of the
            // tree would fail here.
            this.IdRefDictionary.Add(node, idRef); 
            return node;
        }
    }
}
