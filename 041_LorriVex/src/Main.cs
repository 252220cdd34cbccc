/*
 * Defines a workflow activity whose body is a four-step sequence built on demand. It reads the
 * comma-separated file entree.csv, with a header row, into the DataTable variable
 * dataTableEntreeCSV, shows a message box, writes that table to sortie.xml through the
 * DatatableToXml activity, then shows a closing message box. The constructor registers the
 * namespaces and assemblies the Visual Basic expressions may use, hooks GetImplementation as the
 * activity's Implementation, and sets a Main_Expressions instance as the compiled-expression root.
 * Each built node is recorded with an id string in IdRefDictionary through Init, and that
 * dictionary is reseeded from ConstructorIdRefDictionary on every build.
 */
using LorriVex.Expressions;

namespace LorriVex
{
    /// <summary>
    /// These attributes only affect how designers and property grids list the activity: it stays
    /// visible and is grouped under the "LorriVex" category.
    /// </summary>
    [System.ComponentModel.Browsable(true)]
    [System.ComponentModel.Category("LorriVex")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Message texts and some display names are read from the "LorriVex.Main" resources in this
        /// assembly; a missing key makes GetString return null.
        /// </summary>
        private global::System.Resources.ResourceManager _rm = new global::System.Resources.ResourceManager("LorriVex.Main", typeof(Main).Assembly);

        /// <summary>
        /// Ordering matters here: ConstructorIdRefDictionary must exist before GetImplementation
        /// runs, because that method copies it, and the Dictionary copy constructor throws
        /// ArgumentNullException on a null source.
        /// </summary>
        public Main()
        {
            ConstructorIdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string>();
            // These imported namespaces decide which unqualified type names the text expressions
            // in the implementation can resolve; an expression that uses a type from a namespace
            // missing here will not resolve.
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] {"GlobalConstantsNamespace", "GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "System.Xml.Serialization", "UiPath.Core", "UiPath.Core.Activities", "UiPath.Platform.ResourceHandling", "System.ComponentModel", "System.Runtime.Serialization", "UiPath.CSV", "UiPath.CSV.Activities", "UiPath.Web.Activities", "System.Reflection", "Auxiliobits.DatatableToXml.Activities", "UiPath.Shared.Activities", "System.Linq.Expressions"});
            // Assembly references that pair with the namespace list above; a type used in an
            // expression must come from one of these assemblies as well as from an imported
            // namespace.
            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new global::System.Activities.Expressions.AssemblyReference[] {
                new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("Microsoft.VisualBasic") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("mscorlib") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("PresentationCore") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("PresentationFramework") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Activities") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Collections") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel.Primitives") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Core") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Data") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Data.Common") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Linq") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Memory") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ObjectModel") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Private.CoreLib") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Private.DataContractSerialization") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Private.ServiceModel") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ServiceModel") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.ValueTuple") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Xaml") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Xml") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Xml.Linq") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Excel") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Excel.Activities") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Platform") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Studio.Constants") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities.Design") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Workflow") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("WindowsBase") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Web.Activities") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.DispatchProxy") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.TypeExtensions") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.Metadata") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("Auxiliobits.DatatableToXml.Activities") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Excel.Activities.Design") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Console") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Security.Permissions") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Private.Uri") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Data.SqlClient") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Private.Xml") }, new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new global::System.Reflection.AssemblyName("System.Linq.Expressions") }});
            // Implementation is a Func<Activity> that the workflow runtime invokes to obtain the
            // body, so GetImplementation may run more than once; each run builds a fresh tree of
            // new activity objects.
            this.Implementation = GetImplementation;
            // Registers a Main_Expressions instance as the root that the CompiledExpressionInvoker
            // uses for the Visual Basic expressions in the implementation, tying the expression
            // texts below to that class.
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Main_Expressions(this));
        }
        #pragma warning disable 1591

            /// <summary>
            /// Builds the body in a fixed order: read the CSV, notify, convert to XML, notify. The
            /// XML step reads the variable the CSV step fills, so the first and third steps must
            /// not be swapped.
            /// </summary>
            private global::System.Activities.Activity GetImplementation()
            {
                // Starting from a copy keeps constructor-time entries while giving each build its
                // own dictionary, so Init on this build's new nodes never collides with keys left
                // from an earlier build.
                this.IdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
                // The name given here is what the Visual Basic reference and value expressions
                // below look up, so renaming it means changing the strings "dataTableEntreeCSV" on
                // the ReadCsvFile and DatatableToXml steps too.
                global::System.Activities.Variable<global::System.Data.DataTable> dataTableEntreeCSV = new global::System.Activities.Variable<global::System.Data.DataTable>
                {
                    Name = "dataTableEntreeCSV"
                };
                global::System.Activities.Statements.Sequence _Sequence_1 = new global::System.Activities.Statements.Sequence();
                // Declaring the variable on the Sequence puts it in scope for every child
                // activity, which lets the read step write it and the conversion step read it.
                _Sequence_1.Variables.Add(dataTableEntreeCSV);
                global::System.Collections.ObjectModel.Collection<global::System.Activities.Activity> _Sequence_1_Sequence_Activities = _Sequence_1.Activities;
                // IncludeColumnNames = true makes the first CSV row supply the column names
                // instead of being read as data. Delimitator and DelimitatorForViewModel are both
                // set to Comma, so the runtime option and the designer option agree.
                _Sequence_1_Sequence_Activities.Add(((global::UiPath.CSV.Activities.ReadCsvFile)(this.Init(new global::UiPath.CSV.Activities.ReadCsvFile
                { FilePath = new global::System.Activities.InArgument<string>
                {
                    // The path is a bare relative name with no directory, so where the file is
                    // found depends on how the runtime resolves relative paths.
                    Expression = new global::System.Activities.Expressions.Literal<string>("entree.csv") {Result = null, DisplayName = "Literal<String>"}, EvaluationOrder = -1}, PathResource = null, DataTable = new global::System.Activities.OutArgument<global::System.Data.DataTable>
                {
                    // A VisualBasicReference is an l-value, so the table the activity produces is
                    // assigned into the variable named by this string.
                    Expression = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<global::System.Data.DataTable>("dataTableEntreeCSV") {Result = null, DisplayName = "VisualBasicReference<DataTable>"}, EvaluationOrder = -1}, Delimitator = global::UiPath.CSV.DelimitatorOptions.Comma, DelimitatorForViewModel = global::UiPath.CSV.Activities.DelimiterOptions.Comma, IncludeColumnNames = true, Encoding = null, IgnoreQuotes = null, DisplayName = "Lecture du fichier CSV 'entree.csv'"}, "ReadCsvFile_1"))));
                global::System.Collections.ObjectModel.Collection<global::System.Activities.Activity> _Sequence_1_Sequence_Activities_1 = _Sequence_1.Activities;
                _Sequence_1_Sequence_Activities_1.Add(((global::UiPath.Core.Activities.MessageBox)(this.Init(new global::UiPath.Core.Activities.MessageBox
                { Text = new global::System.Activities.InArgument<global::System.Object>
                {
                    // The resource text is passed to VisualBasicValue, so rv6 must hold Visual
                    // Basic expression source, such as a quoted string literal, not plain message
                    // text. The display name from rv8, by contrast, is used as plain text.
                    Expression = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Object>(((string)(this._rm.GetString("rv6"))))}, AutoCloseAfter = new global::System.Activities.InArgument<global::System.TimeSpan>
                {
                    // The string "00:00:00" is parsed with the invariant culture by the TimeSpan
                    // type converter, giving TimeSpan.Zero, which becomes the AutoCloseAfter
                    // value.
                    Expression = new global::System.Activities.Expressions.Literal<global::System.TimeSpan>(((global::System.TimeSpan)(global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(global::System.TimeSpan)).ConvertFromInvariantString(@"00:00:00")))) {Result = null, DisplayName = "Literal<TimeSpan>"}, EvaluationOrder = -1}, Buttons = null, Caption = null, TopMost = null, ChosenButton = null, DisplayName = ((string)(this._rm.GetString("rv8")))}, "MessageBox_1"))));
                global::System.Collections.ObjectModel.Collection<global::System.Activities.Activity> _Sequence_1_Sequence_Activities_2 = _Sequence_1.Activities;
                _Sequence_1_Sequence_Activities_2.Add(((global::Auxiliobits.DatatableToXml.Activities.DatatableToXml)(this.Init(new global::Auxiliobits.DatatableToXml.Activities.DatatableToXml
                { ContinueOnError = null, Datatable = new global::System.Activities.InArgument<global::System.Data.DataTable>
                {
                    // A VisualBasicValue reads the variable's current value when this step runs,
                    // which is after the read step has assigned it.
                    Expression = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Data.DataTable>("dataTableEntreeCSV")}, FilePath = new global::System.Activities.InArgument<global::System.String>
                {
                    // The output file name is likewise relative, and it is a fixed literal, so
                    // every run targets the same sortie.xml.
                    Expression = new global::System.Activities.Expressions.Literal<global::System.String>("sortie.xml") {Result = null, DisplayName = "Literal<String>"}, EvaluationOrder = -1}, WriteMode = null, Converted = null, DisplayName = "Conversion en flux XML"}, "DatatableToXml_1"))));
                global::System.Collections.ObjectModel.Collection<global::System.Activities.Activity> _Sequence_1_Sequence_Activities_3 = _Sequence_1.Activities;
                _Sequence_1_Sequence_Activities_3.Add(((global::UiPath.Core.Activities.MessageBox)(this.Init(new global::UiPath.Core.Activities.MessageBox
                { Text = new global::System.Activities.InArgument<global::System.Object>
                {
                    // As with the first message box, rv11 is evaluated as Visual Basic expression
                    // text, so it must be a valid expression whose result is shown.
                    Expression = new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Object>(((string)(this._rm.GetString("rv11"))))}, AutoCloseAfter = new global::System.Activities.InArgument<global::System.TimeSpan>
                {
                    Expression = new global::System.Activities.Expressions.Literal<global::System.TimeSpan>(((global::System.TimeSpan)(global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(global::System.TimeSpan)).ConvertFromInvariantString(@"00:00:00")))) {Result = null, DisplayName = "Literal<TimeSpan>"}, EvaluationOrder = -1}, Buttons = null, Caption = null, TopMost = null, ChosenButton = null, DisplayName = "Affichage d'un message de fin de traitement"}, "MessageBox_8"))));
                // The sequence's display name comes from the rv13 resource; the existing note on
                // _rm says what happens if that key is absent.
                _Sequence_1.DisplayName = ((string)(this._rm.GetString("rv13")));
                // The root sequence is registered under "Sequence_1" only after all its children,
                // and Init returns the same object, which is why it can be cast straight back to
                // Sequence.
                return ((global::System.Activities.Statements.Sequence)(this.Init(_Sequence_1, "Sequence_1")));
            }

        #pragma warning restore 1591
        /// <summary>
        /// Holds node-to-id entries recorded at construction time; GetImplementation copies it into
        /// IdRefDictionary on each build.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }

        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Maps each activity or node built in the current GetImplementation call to its id string,
        /// such as "ReadCsvFile_1" or "MessageBox_8"; it is replaced at the start of every build.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }

        /// <summary>
        /// Registers a node under its id and hands the same object back, so the call can wrap an
        /// object initializer inline. Dictionary.Add throws ArgumentException if the same node is
        /// passed twice in one build, so each node must go through Init exactly once.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
