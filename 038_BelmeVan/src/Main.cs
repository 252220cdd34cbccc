/*
 * Builds a workflow activity that opens MELLETIA.xlsx inside an Excel process scope, removes
 * duplicate rows from its COUREUR sheet by four named columns, and then shows a message box. The
 * constructor sets the namespaces and assembly references that the text expressions need and
 * registers the compiled-expression root. It then assigns GetImplementation as the factory the
 * runtime calls to get the child activity tree. GetImplementation builds that tree from the inside
 * out: first the workbook body, then the process body that wraps it, then the root sequence. Every
 * node passes through Init, which records it with an id string in IdRefDictionary, so that
 * dictionary must exist before any node is built.
 */
using System;
using System.Windows.Markup;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using UiPath.Core.Activities;
using UiPath.Excel.Activities.Business;
using UiPath.Excel;
using UiPath.Excel.Activities;

namespace BelmeVan
{
    /// <summary>
    /// Browsable and categorised so the workflow appears under "BelmeVan" in the designer toolbox.
    /// </summary>
    [System.ComponentModel.Browsable(true)]
    [System.ComponentModel.Category("BelmeVan")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Resource lookups by key (rv15, rv19) return null if the key is missing from the
        /// BelmeVan.Main resources, which would leave the message text or display name empty.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("BelmeVan.Main", typeof(Main).Assembly);

        /// <summary>
        /// The constructor does not build the activity tree itself; the tree is built later, when
        /// the runtime calls the Implementation delegate.
        /// </summary>
        public Main()
        {
            // This is created before anything else so that GetImplementation can copy it at any
            // time; if it were left null, the Dictionary copy constructor there would throw
            // ArgumentNullException.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();

            // These imports are the names that the Visual Basic expressions in the tree are
            // resolved against, such as Excel.Sheet("COUREUR") and the expression text loaded from
            // the rv15 resource. Removing an import that one of those expressions relies on would
            // stop that expression from resolving.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>() { "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation", "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "UiPath.Excel", "UiPath.Excel.Model", "UiPath.Excel.Activities.Business", "UiPath.Shared.Activities", "System.Linq.Expressions", "System.Runtime.Serialization" });
            // These are the assemblies the text expressions may reference, matching the imports
            // above. The list includes the UiPath.Excel assemblies because the expression
            // Excel.Sheet(...) uses the workbook handle type IWorkbookQuickHandle and the range
            // type IReadWriteRangeRef.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>()
            {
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
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") }
            });
            // Implementation is a Func<Activity>, so GetImplementation runs only when the runtime
            // asks for the tree, and by then the namespaces and references above are already in
            // place. Each call returns a freshly built set of nodes.
            Implementation = GetImplementation;

            // This registers a Main_Expressions object, constructed with this activity, as the
            // compiled-expression root for the implementation, so the VisualBasicValue expressions
            // in the tree are evaluated through it.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_uokq6f86eh.Main_Expressions(this));
        }

        /// <summary>
        /// The method returns the root Sequence. Its nesting is: ExcelProcessScopeX, whose body
        /// opens the workbook with ExcelApplicationCard, whose body runs RemoveDuplicatesX and then
        /// a MessageBox. Every node is wrapped in Init with a unique id, for example
        /// "RemoveDuplicatesX_1".
        /// </summary>
        private Activity GetImplementation()
        {
            // A new dictionary is made on every call and seeded with a copy of the constructor
            // entries. This way repeated builds do not add to the same dictionary, and the
            // constructor dictionary itself is never changed here. It must be assigned before the
            // first Init call below, because Init adds straight into it.
            IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);

            // The innermost body is built first because excelProcessBody refers to it. Its
            // delegate argument is named "Excel", and that is the exact name the range expression
            // Excel.Sheet("COUREUR") reads, so renaming either one alone breaks the expression.
            // The MessageBox text comes from resource rv15 and is passed to VisualBasicValue, so
            // the resource string is compiled as an expression, not shown as literal text. If rv15
            // is missing, GetString returns null and the expression is left empty.
            var workbookBody = new System.Activities.ActivityAction<UiPath.Excel.IWorkbookQuickHandle>
            {
                Argument = new System.Activities.DelegateInArgument<UiPath.Excel.IWorkbookQuickHandle>
                {
                    Name = "Excel"
                },
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                {
                    Activities =
                    {
                        (System.Activities.Activity)Init(new UiPath.Excel.Activities.Business.RemoveDuplicatesX
                        {
                            Columns = new System.Collections.Generic.List<System.Activities.InArgument<System.String>>
                            {
                                new System.Activities.InArgument<System.String>
                                {
                                    // The four literals name header columns on the COUREUR sheet;
                                    // RemoveDuplicatesX compares rows on these columns. HasHeaders
                                    // is true, so the first row of the sheet supplies these names
                                    // and is not itself compared as data. Each name must match a
                                    // header exactly, or the activity cannot locate that column.
                                    Expression = new System.Activities.Expressions.Literal<System.String>
                                    {
                                        Value = "DOSSARD_COUREUR",
                                        Result = null,
                                        DisplayName = "Literal<String>",
                                    },
                                    EvaluationOrder = -1,
                                },
                                new System.Activities.InArgument<System.String>
                                {
                                    Expression = new System.Activities.Expressions.Literal<System.String>
                                    {
                                        Value = "IDENTITE_COUREUR",
                                        Result = null,
                                        DisplayName = "Literal<String>",
                                    },
                                    EvaluationOrder = -1,
                                },
                                new System.Activities.InArgument<System.String>
                                {
                                    Expression = new System.Activities.Expressions.Literal<System.String>
                                    {
                                        Value = "CODE_PAYS_COUREUR",
                                        Result = null,
                                        DisplayName = "Literal<String>",
                                    },
                                    EvaluationOrder = -1,
                                },
                                new System.Activities.InArgument<System.String>
                                {
                                    Expression = new System.Activities.Expressions.Literal<System.String>
                                    {
                                        Value = "CODE_EQUIPE_COUREUR",
                                        Result = null,
                                        DisplayName = "Literal<String>",
                                    },
                                    EvaluationOrder = -1,
                                },
                            },
                            Range = new System.Activities.InArgument<UiPath.Excel.IReadWriteRangeRef>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Excel.IReadWriteRangeRef>("Excel.Sheet(\"COUREUR\")")),
                            HasHeaders = true,
                            ColumnsCompareMode = default(UiPath.Excel.ColumnsCompare),
                            DisplayName = "Suppression des doublons sur l'onglet COUREUR",
                        }, "RemoveDuplicatesX_1"),
                        (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                        {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv15"))),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                            {
                                Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                {
                                    Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"),
                                    Result = null,
                                    DisplayName = "Literal<TimeSpan>",
                                },
                                EvaluationOrder = -1,
                            },
                            Buttons = null,
                            Caption = null,
                            TopMost = null,
                            ChosenButton = null,
                            DisplayName = "Message de fin traitement",
                        }, "MessageBox_1"),
                    },
                    DisplayName = "Faire",
                }, "Sequence_2")
            };

            // This body opens the workbook at the relative path MELLETIA.xlsx and runs
            // workbookBody against it. ReadOnly is off and AutoSave is on, so the rows removed by
            // the inner body are written back to the file. The card's display name is loaded from
            // resource rv19 when the tree is built.
            var excelProcessBody = new System.Activities.ActivityAction<UiPath.Excel.IExcelProcess>
            {
                Argument = new System.Activities.DelegateInArgument<UiPath.Excel.IExcelProcess>
                {
                    Name = "ExcelProcessScopeTag"
                },
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                {
                    Activities =
                    {
                        (System.Activities.Activity)Init(new UiPath.Excel.Activities.Business.ExcelApplicationCard
                        {
                            WorkbookPath = new System.Activities.InArgument<System.String>
                            {
                                Expression = new System.Activities.Expressions.Literal<System.String>
                                {
                                    Value = "MELLETIA.xlsx",
                                    Result = null,
                                    DisplayName = "Literal<String>",
                                }
                                ,
                                EvaluationOrder = -1,
                            }
                            ,
                            Password = null,
                            EditPassword = null,
                            Visible = true,
                            CreateNewFile = false,
                            AutoSave = true,
                            ReadOnly = false,
                            KeepExcelFileOpen = false,
                            TemplatePath = null,
                            UseTemplate = false,
                            ReadFormatting = default(Nullable<UiPath.Excel.ReadFormattingOptions>),
                            ResizeWindow = default(UiPath.Excel.Model.ResizeWindowOptions),
                            SensitivityOperation = default(UiPath.Excel.ExcelLabelOperation),
                            SensitivityLabel = null,
                            Body = workbookBody,
                            DisplayName = _rm.GetString("rv19"),
                        }, "ExcelApplicationCard_1"),
                    },
                    DisplayName = "Faire",
                }, "Sequence_3")
            };

            // The outer scope sets none of its options; every nullable setting is left at its
            // default null, so the scope's own defaults decide how Excel is launched and how
            // alerts are shown. The scope passes its process handle into excelProcessBody, which
            // in turn passes the opened workbook to workbookBody.
            return (System.Activities.Statements.Sequence)Init(new System.Activities.Statements.Sequence
            {
                Activities =
                {
                    (System.Activities.Activity)Init(new UiPath.Excel.Activities.Business.ExcelProcessScopeX
                    {
                        Body = excelProcessBody,
                        ProcessMode = default(Nullable<UiPath.Excel.ExcelProcessMode>),
                        LaunchMethod = default(Nullable<UiPath.Excel.ExcelStartMethod>),
                        LaunchTimeout = default(Nullable<Int32>),
                        FileConflictResolution = default(Nullable<UiPath.Excel.ExcelFileConflictResolution>),
                        ExistingProcessAction = default(Nullable<UiPath.Excel.ExistingExcelProcessAction>),
                        DisplayAlerts = default(Nullable<System.Boolean>),
                        ShowExcelWindow = default(Nullable<System.Boolean>),
                        MacroSettings = default(Nullable<UiPath.Excel.MacroSetting>),
                        DisplayName = "Excel Process Scope",
                    }, "ExcelProcessScopeX_1")
                },
                DisplayName = "Processus UiPath de suppression de doublons",
            }, "Sequence_1");
        }

        /// <summary>
        /// This records a node under an id in ConstructorIdRefDictionary and returns the same
        /// object, so it can wrap an expression inline in the same way Init does.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node object is added twice, so
            // each node can be registered here only once.
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Entries here are copied into IdRefDictionary at the start of every GetImplementation
        /// call, so anything added before a build is carried into that build's map.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            get; set;
        }

        /// <summary>
        /// This maps each node of the most recently built tree to its id string, for example the
        /// ExcelApplicationCard instance to "ExcelApplicationCard_1". It stays null until
        /// GetImplementation first runs.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get; set;
        }

        /// <summary>
        /// Init takes and returns object, which is why every call site casts the result back to
        /// Activity or Sequence. That lets a node be created, registered and placed into its parent
        /// collection in one expression.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // This throws NullReferenceException if called before GetImplementation has assigned
            // IdRefDictionary. It also throws ArgumentException if one node object is passed in
            // twice, because Dictionary.Add rejects duplicate keys.
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
