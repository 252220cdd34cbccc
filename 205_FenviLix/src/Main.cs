/*
 * Defines a workflow activity whose body is built on demand rather than at construction. The
 * constructor registers the namespaces and assembly references that the Visual Basic expressions
 * are resolved against. It then points Implementation at GetImplementation and attaches a
 * compiled-expression root built from this instance. GetImplementation assembles a sequence that
 * shows a form with four string outputs, runs one assignment and then shows a message box, reading
 * most expression texts from the resource manager field. Every node built there passes through
 * Init, which records it under a string id in IdRefDictionary; that dictionary is rebuilt from
 * ConstructorIdRefDictionary on each call, so the constructor must have created the latter first.
 */
namespace FenviLix {
    /// <summary>
    /// Marked browsable and placed in the "FenviLix" category through the standard component-model
    /// attributes; as an Activity subclass its runtime behaviour is entirely the tree handed back
    /// through the Implementation delegate.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("FenviLix")]
    public class Main : System.Activities.Activity {
        
        /// <summary>
        /// Expression texts come from the embedded "FenviLix.Main" resources under keys such as
        /// "rv1". GetString returns null for a missing key, and that null is then used as the
        /// expression text.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("FenviLix.Main", typeof(Main).Assembly);
        
        /// <summary>
        /// The order of steps matters: the id dictionary is created before Implementation is
        /// assigned, because every later GetImplementation call copies it. The expression settings
        /// are also applied before the delegate can be invoked.
        /// </summary>
        public Main() {
            // Must be non-null and exist before GetImplementation runs, since the dictionary copy
            // constructor used there throws ArgumentNullException when given null. It starts
            // empty, so by default every build begins with no id entries.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These namespaces become the imports for the Visual Basic expression texts inside the
            // implementation. A text that uses a type from a namespace outside this list would
            // have to name it fully qualified.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>{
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
        "System.Runtime.Serialization",
        "UiPath.Studio.Forms.Runtime",
        "System.Reflection",
        "UiPath.Forms.Activities",
        "UiPath.Platform.GlobalVariables",
        "UiPath.Forms.Activities.Base",
        "System.Linq.Expressions",
        "GlobalVariablesNamespace",
        "GlobalConstantsNamespace"});
            // Supplies the assemblies in which the imported namespaces and the types used by the
            // expressions are looked up. Each entry gives a simple name only, with no version or
            // public key, so whichever assembly of that name the runtime loads is the one used.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>{
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Core")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Data")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Forms.Runtime")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("UiPath.Forms.Activities")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Console")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("System.CodeDom")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms")},
        new System.Activities.Expressions.AssemblyReference {
            AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core")}});
            // No tree is built here; the runtime calls this delegate when it needs the
            // implementation. For that reason GetImplementation resets its own dictionary on entry
            // instead of relying on state left by an earlier call.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Attaches a compiled-expression root, constructed around this very instance, so that
            // the expressions inside the implementation can be evaluated through it. It is set on
            // this activity because this is the one whose Implementation those expressions belong
            // to.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new FenviLix_Expressions.Main_Expressions(this));
        }
        
        /// <summary>
        /// Returns a newly built tree on each call, with nothing cached. The outer sequence holds
        /// one inner sequence, whose three children run in listed order: the form with the literal
        /// title and four out arguments "nom", "prenom", "age" and "genre"; then the assignment;
        /// then the message box. Each out argument writes to the location named by its reference
        /// text (keys rv1, rv4, rv6, rv8). The assignment's target and value come from rv13 and
        /// rv14. The box text comes from rv16, and its auto-close span is parsed from "00:00:00" by
        /// the TimeSpan converter, giving a zero span.
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // Starts from a copy of the constructor-time entries, so Init never writes into
            // ConstructorIdRefDictionary itself. Replacing the dictionary on every call also
            // ensures that entries describing nodes from an earlier tree do not remain alongside
            // the new ones.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Each node is wrapped as Init(node, id) and cast back from object to its concrete
            // type so it fits the typed collection or property. Because an argument is evaluated
            // before the call that takes it, inner nodes are recorded before the nodes that
            // contain them. The entries are therefore added in the order ShowFormActivity_1,
            // Assign_1, MessageBox_2, Sequence_2, and finally Sequence_1.
            return ((System.Activities.Statements.Sequence)(Init(new System.Activities.Statements.Sequence {
                Activities = {
                    ((System.Activities.Statements.Sequence)(Init(new System.Activities.Statements.Sequence {
                        Activities = {
                            ((UiPath.Forms.Activities.ShowFormActivity)(Init(new UiPath.Forms.Activities.ShowFormActivity {
                                Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument> {
                                    {
                                        "nom",
                                        new System.Activities.OutArgument<string> {
                                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string> {
                                                ExpressionText = this._rm.GetString("rv1"),
                                                Result = null,
                                                DisplayName = "VisualBasicReference<String>"}}},
                                    {
                                        "prenom",
                                        new System.Activities.OutArgument<string> {
                                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string> {
                                                ExpressionText = this._rm.GetString("rv4"),
                                                Result = null,
                                                DisplayName = "VisualBasicReference<String>"}}},
                                    {
                                        "age",
                                        new System.Activities.OutArgument<string> {
                                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string> {
                                                ExpressionText = this._rm.GetString("rv6"),
                                                Result = null,
                                                DisplayName = "VisualBasicReference<String>"}}},
                                    {
                                        "genre",
                                        new System.Activities.OutArgument<string> {
                                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string> {
                                                ExpressionText = this._rm.GetString("rv8"),
                                                Result = null,
                                                DisplayName = "VisualBasicReference<String>"}}}},
                                Height = null,
                                IsAsync = false,
                                Left = null,
                                ShowInTaskbar = null,
                                ShowMargin = null,
                                Title = new System.Activities.InArgument<string> {
                                    Expression = new System.Activities.Expressions.Literal<string> {
                                        Value = "Saise par formulaire UiPath",
                                        Result = null,
                                        DisplayName = "Literal<String>"}},
                                Top = null,
                                TopMost = null,
                                Width = null,
                                WindowState = null,
                                FormId = "14e33ac4-f169-4235-8262-a1a325ecfd16",
                                InstanceName = null,
                                Result = null,
                                DisplayName = "Affichage du formulaire UiPath"}, "ShowFormActivity_1"))),
                            ((System.Activities.Statements.Assign)(Init(new System.Activities.Statements.Assign {
                                To = new System.Activities.OutArgument<string> {
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string> {
                                        ExpressionText = this._rm.GetString("rv13"),
                                        Result = null,
                                        DisplayName = "VisualBasicReference<String>"}},
                                Value = new System.Activities.InArgument<string> {
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv14"))},
                                DisplayName = "Préparation de la fiche d\'identité"}, "Assign_1"))),
                            ((UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox {
                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan> {
                                    Expression = new System.Activities.Expressions.Literal<System.TimeSpan> {
                                        Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"))),
                                        Result = null,
                                        DisplayName = "Literal<TimeSpan>"}},
                                Buttons = null,
                                Caption = null,
                                Text = new System.Activities.InArgument<object> {
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(this._rm.GetString("rv16"))},
                                TopMost = null,
                                ChosenButton = null,
                                DisplayName = "Affichage de la fiche d\'identité"}, "MessageBox_2")))},
                        DisplayName = "Gestion du formulaire de saisie UiPath"}, "Sequence_2")))},
                DisplayName = "Main Sequence"}, "Sequence_1")));
        }
        /// <summary>
        /// Holds id entries meant to exist before any implementation is built. The constructor
        /// creates it empty, InitFromConstructor adds to it, and each GetImplementation call copies
        /// it into IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {
            get;
            set;
        }
        
        /// <summary>
        /// Records a node and its id in ConstructorIdRefDictionary, then returns the same node so
        /// the call can sit inline where the node is needed. Dictionary.Add throws
        /// ArgumentException if that node is already a key, and the call fails if the dictionary
        /// has not been created yet.
        /// </summary>
        private object InitFromConstructor(object node, string idRef) {
            // Uses Add rather than the indexer, so a repeated node raises an error instead of
            // silently replacing its earlier id.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Maps each node of the most recently built tree to its id; for example, the form activity
        /// maps to "ShowFormActivity_1". It is null until the first GetImplementation call and is
        /// replaced wholesale on every later call, so earlier trees leave no entries here.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {
            get;
            set;
        }
        
        /// <summary>
        /// The inline counterpart used while the tree is built: it adds the node under its id to
        /// IdRefDictionary and returns it unchanged, which lets the calls nest inside object
        /// initialisers. It relies on GetImplementation having assigned IdRefDictionary first;
        /// before that the property is null and the call fails.
        /// </summary>
        private object Init(object node, string idRef) {
            // Add throws ArgumentException if the same node is passed twice within one build.
            // Reusing one node object in two places of the tree would therefore stop construction
            // at the second Init.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
