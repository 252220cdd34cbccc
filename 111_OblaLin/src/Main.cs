/*
 * Builds a workflow that reads the semicolon-delimited file "entree.csv" with a header row into a
 * DataTable, shows a message, sorts the table ascending by the column at index 2, writes the
 * sorted rows to "sortie.csv" with headers and quoting, then shows a closing message. The
 * constructor registers the namespaces and assemblies that text expressions resolve against, sets
 * Implementation to GetImplementation and installs a compiled-expression root. GetImplementation
 * declares two DataTable variables that the steps share, and it passes every node through Init,
 * which records an id string for that node. Init depends on IdRefDictionary, which
 * GetImplementation assigns on its first line by copying ConstructorIdRefDictionary, so that copy
 * must stay ahead of every Init call.
 */
#pragma warning disable

namespace OblaLin
{
    using System;
    using System.Activities;
    using System.Activities.Expressions;
    using System.Activities.Validation;
    using System.Activities.XamlIntegration;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Data;
    using System.Diagnostics;
    using System.Windows.Markup;
    using Microsoft.VisualBasic.Activities;
    using UiPath.CSV.Activities;
    using UiPath.Core;
    using UiPath.Core.Activities;
    
    /// <summary>
    /// Wrapper class for the Main.xaml workflow.
    /// </summary>
    [Browsable(true)]
    [CategoryAttribute("OblaLin")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Message texts and the Sequence and first message display names are looked up by key from
        /// the OblaLin.Main resources of this assembly. A key that is not found makes GetString
        /// return null, which would leave that text or name empty.
        /// </summary>
        private global::System.Resources.ResourceManager _rm = new global::System.Resources.ResourceManager(@"OblaLin.Main", typeof(Main).Assembly);

        public Main()
        {
            // GetImplementation copies this map as the starting IdRefDictionary, so it has to be
            // non-null before the tree is built. Nothing in the constructor adds to it, so each
            // build starts with an empty id map.
            this.ConstructorIdRefDictionary = new Dictionary<object, string>();
            // These imports are in scope for the text expressions in GetImplementation, such as
            // the VisualBasicValue strings "dataTableEntreeCSV" and "2" and the
            // VisualBasicReference targets. Removing a namespace that an expression relies on can
            // stop that expression from resolving.
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new global::System.Collections.Generic.List<System.String>(new System.String[] {
                        "GlobalConstantsNamespace",
                        "GlobalVariablesNamespace",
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
                        "UiPath.Core.Activities"}));
            // Assemblies searched for the types used in expressions. DataTable, for example, is
            // found through the System.Data entries. Each entry is only an AssemblyName, so a name
            // that does not match a loadable assembly is harmless until an expression needs a type
            // from it.
            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new global::System.Collections.Generic.List<global::System.Activities.Expressions.AssemblyReference>(new global::System.Activities.Expressions.AssemblyReference[] {
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                        new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}}));
            // Implementation holds a delegate, so no activity objects are created here. The
            // runtime calls GetImplementation when it needs the tree, and each call builds a new
            // set of objects.
            this.Implementation = new global::System.Func<global::System.Activities.Activity>(this.GetImplementation);
            // Expressions are evaluated through the Main_Expressions object bound to this
            // instance, rather than by parsing the VB text at run time. This means the expression
            // strings in GetImplementation have to stay consistent with what that object can
            // evaluate.
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_a4kax0pz9c.Main_Expressions(this));
        }
        /// <summary>
        /// Returns the root Sequence. Each child is built inline and wrapped in Init with a fixed
        /// id such as "SortDataTable_1", and is then cast back from object to its concrete type so
        /// that it can go into the Activities collection.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // The map is reset from the constructor map on every build, so it only describes the
            // current tree. Every node is a new object, so Init's Add never sees a duplicate key
            // within one build. dataTableEntreeCSV receives ReadCsvFile's output and then serves
            // as the sort input.
            this.IdRefDictionary = new Dictionary<object, string>(this.ConstructorIdRefDictionary);Variable<System.Data.DataTable> __variable__dataTableEntreeCSV_1 = new Variable<System.Data.DataTable>() {
                Name = "dataTableEntreeCSV",
                Modifiers = System.Activities.VariableModifiers.None
            };
            // The sort writes to this second variable and leaves dataTableEntreeCSV as it was
            // read. WriteCsvFile reads this variable, so if the write step were pointed at the
            // first table, the output would be unsorted.
            Variable<System.Data.DataTable> __variable__dataTableSortieCSV_2 = new Variable<System.Data.DataTable>() {
                Name = "dataTableSortieCSV",
                Modifiers = System.Activities.VariableModifiers.None
            };
            // The Sequence runs its children in order, and that order matters. The sort reads
            // dataTableEntreeCSV, which is filled only after ReadCsvFile finishes, and the write
            // needs dataTableSortieCSV from the sort. Both variables belong to the Sequence, so
            // they exist only while it runs. ColumnIndex "2" selects the third column, and the
            // comparison follows that column's DataType. If the column holds text, "100" sorts
            // before "25", while numeric values would give 25 then 100. Both file paths are
            // relative literals.
            return (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence() {
                Variables = {
                    __variable__dataTableEntreeCSV_1,
                    __variable__dataTableSortieCSV_2
                },
                Activities = {
                    (UiPath.CSV.Activities.ReadCsvFile)this.Init(new UiPath.CSV.Activities.ReadCsvFile() {
                        FilePath = new System.Activities.InArgument<System.String>() {
                            Expression = new System.Activities.Expressions.Literal<System.String>() {
                                Value = "entree.csv",
                                Result = default,
                                DisplayName = "Literal<String>"}},
                        PathResource = default,
                        DataTable = new System.Activities.OutArgument<System.Data.DataTable>() {
                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>() {
                                ExpressionText = "dataTableEntreeCSV",
                                Result = default,
                                DisplayName = "VisualBasicReference<DataTable>"}},
                        Delimitator = UiPath.CSV.DelimitatorOptions.SemicolonDelimited,
                        DelimitatorForViewModel = UiPath.CSV.Activities.DelimiterOptions.SemicolonDelimited,
                        IncludeColumnNames = true,
                        Encoding = default,
                        IgnoreQuotes = default,
                        DisplayName = "Lecture du fichier CSV 'entree.csv'"},"ReadCsvFile_1"),(UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox() {
                        Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv8"))),
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                Value = System.TimeSpan.ParseExact("00:00:00", "c", System.Globalization.CultureInfo.CurrentCulture),
                                Result = default,
                                DisplayName = "Literal<TimeSpan>"}},
                        Buttons = default,
                        Caption = default,
                        TopMost = default,
                        ChosenButton = default,
                        DisplayName = _rm.GetString("rv10")},"MessageBox_1"),(UiPath.Core.Activities.SortDataTable)this.Init(new UiPath.Core.Activities.SortDataTable() {
                        DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableEntreeCSV")),
                        ColumnIndex = new System.Activities.InArgument<System.Int32?>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32?>("2")),
                        ColumnName = default,
                        DataColumn = default,
                        Order = UiPath.Core.Activities.SortingOrder.Ascending,
                        SortOrder = default,
                        OutputDataTable = new System.Activities.OutArgument<System.Data.DataTable>() {
                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>() {
                                ExpressionText = "dataTableSortieCSV",
                                Result = default,
                                DisplayName = "VisualBasicReference<DataTable>"}},
                        DisplayName = "Tri en ordre croissant d'âge"},"SortDataTable_1"),(UiPath.CSV.Activities.WriteCsvFile)this.Init(new UiPath.CSV.Activities.WriteCsvFile() {
                        FilePath = new System.Activities.InArgument<System.String>() {
                            Expression = new System.Activities.Expressions.Literal<System.String>() {
                                Value = "sortie.csv",
                                Result = default,
                                DisplayName = "Literal<String>"}},
                        DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableSortieCSV")),
                        AddHeaders = true,
                        Delimitator = UiPath.CSV.DelimitatorOptions.SemicolonDelimited,
                        Encoding = default,
                        ShouldQuote = true,
                        DisplayName = "Ecriture du fichier CSV 'sortie.csv'"},"WriteCsvFile_1"),(UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox() {
                        Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv15"))),
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                Value = System.TimeSpan.ParseExact("00:00:00", "c", System.Globalization.CultureInfo.CurrentCulture),
                                Result = default,
                                DisplayName = "Literal<TimeSpan>"}},
                        Buttons = default,
                        Caption = default,
                        TopMost = default,
                        ChosenButton = default,
                        DisplayName = "Affichage d'un message de fin de traitement"},"MessageBox_8")},
                DisplayName = _rm.GetString("rv17")},"Sequence_1");
        }
        /// <summary>
        /// Map from a node object to its id string, filled only through InitFromConstructor. It
        /// acts as the seed that GetImplementation copies into IdRefDictionary before it adds the
        /// nodes it builds.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }
        /// <summary>
        /// Records a node created during construction under its id and returns the same object so
        /// it can be used inline. Dictionary.Add throws ArgumentException if the same node object
        /// is recorded twice.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Map from each activity or expression object built in GetImplementation to its id, for
        /// example the ReadCsvFile node to "ReadCsvFile_1". It is replaced by a fresh copy on every
        /// build.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }
        /// <summary>
        /// Adds the node to IdRefDictionary and returns it unchanged as object, which is why every
        /// call site casts the result. IdRefDictionary must already be assigned, or Add hits a null
        /// reference. Passing the same object twice throws ArgumentException, while two different
        /// nodes may share an id string without error.
        /// </summary>
        private object Init(object node, string idRef)
        {
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
#pragma warning restore
