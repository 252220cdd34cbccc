/*
 * Builds a workflow activity that opens an existing Excel workbook inside an Excel process scope,
 * exports one worksheet to a CSV file and then shows a message once the export is done. The
 * constructor registers the namespaces and assemblies that the Visual Basic expressions resolve
 * against. It then points Implementation at GetImplementation and attaches a compiled expression
 * root, so all of this is ready before the runtime asks for the activity tree. GetImplementation
 * wraps every node it creates in Init, which records a node-to-ID pair in IdRefDictionary. That
 * dictionary is rebuilt on each call, starting from the pairs held in ConstructorIdRefDictionary.
 * Data moves from the workbook handle, through the export, to the file on disk, while the message
 * text comes from the embedded resources.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.Activities.Debugger;
using System.Activities.Presentation;
using System.Activities.Expressions;
using System.Activities;
using System.Activities.Statements;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using Microsoft.VisualBasic.Activities;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.Net.Mail;
using System.Xml;
using UiPath.Core;
using UiPath.Core.Activities;
using System.ComponentModel;
using System.Windows.Markup;
using GlobalVariablesNamespace;
using GlobalConstantsNamespace;
using UiPath.Excel;
using UiPath.Excel.Activities.Business;
using UiPath.Excel.Model;
using UiPath.Shared.Activities;

namespace ZenroRix
{
    /// <summary>
    /// The whole workflow is exposed as one reusable activity shown under the "ZenroRix" category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("ZenroRix")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Display names and the message text come from the "ZenroRix.Main" resources embedded in
        /// this assembly; GetString returns null for a missing key, which leaves a blank display
        /// name and a null message expression.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("ZenroRix.Main", typeof(Main).Assembly);

        /// <summary>
        /// Construction only records settings and a factory delegate, and no activity nodes exist
        /// yet. The tree itself is created later, when the runtime invokes Implementation.
        /// </summary>
        public Main()
        {
            this.ConstructorIdRefDictionary = new Dictionary<object, string>();
            // These imports let expression text use short names. For example, members reached
            // through the delegate argument "Excel" resolve because UiPath.Excel is listed here.
            // Dropping a namespace that an expression relies on makes that expression fail to
            // resolve.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] { "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation", "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "UiPath.Excel", "UiPath.Excel.Activities.Business", "UiPath.Excel.Model", "UiPath.Shared.Activities" });
            // These are the assemblies searched for the types that appear in expression text.
            // UiPath.Excel supplies IWorkbookQuickHandle and IReadRangeRef, which the export's
            // target range expression produces. The list only widens lookup and does not load or
            // run anything by itself.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] { new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("NPOI") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory.Data") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels") } });
            // Implementation takes a delegate, not a finished tree, so the nodes are built when
            // the runtime asks for them. Each call produces a fresh set of activity objects and a
            // fresh IdRefDictionary.
            this.Implementation = GetImplementation;
            // With a compiled expression root set, the runtime evaluates the two VisualBasicValue
            // expressions through the given Main_Expressions object instead of compiling their
            // text at run time. Those expressions are the Excel.Sheet("COUREUR") target and the
            // resource-backed message text. Editing that text therefore also requires the root to
            // cover the new text.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_ijzcjkj29z.Main_Expressions(this));
        }

        /// <summary>
        /// Builds the nesting Excel Process Scope, then the workbook, then a "Faire" sequence
        /// holding the CSV export followed by the message box. The order matters: the export needs
        /// the workbook handle named "Excel" that only exists inside the workbook body, and the
        /// message box runs only after the export has finished without an exception. The relative
        /// paths "MELLETIA.xlsx" and "COUREUR.csv" resolve against the process working directory,
        /// and since CreateNewFile is false the workbook has to exist already. The export target is
        /// written as the VB expression Excel.Sheet("COUREUR"), so renaming the delegate argument
        /// "Excel" or the worksheet breaks it. AutoCloseAfter is given a zero TimeSpan, and the
        /// message box's Buttons, Caption and TopMost are left null. Every Nullable setting on the
        /// process scope is left without a value.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // The copy starts each build with the constructor-recorded pairs and then adds its
            // own. This keeps Init calls from writing into ConstructorIdRefDictionary. It also
            // means a second call to GetImplementation replaces the previous map rather than
            // growing it.
            this.IdRefDictionary = new Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Init returns object, which is why every call is cast back to the node's own type.
            // Inner nodes are fully built and registered before the node that contains them,
            // because each nested Init runs while its parent's initializer is being evaluated. For
            // one build, the IDs enter IdRefDictionary in this order: ExportExcelToCsvX_1,
            // MessageBox_1, Sequence_3, ExcelApplicationCard_1, Sequence_2, ExcelProcessScopeX_1,
            // and finally Sequence_1.
            return (System.Activities.Statements.Sequence)Init(new System.Activities.Statements.Sequence() {
                DisplayName = "Processus UiPath",
                Activities = 
                {
                    (UiPath.Excel.Activities.Business.ExcelProcessScopeX)Init(new UiPath.Excel.Activities.Business.ExcelProcessScopeX() {
                    Body = new System.Activities.ActivityAction<UiPath.Excel.IExcelProcess>() {
                        Argument = new System.Activities.DelegateInArgument<UiPath.Excel.IExcelProcess>()
                        {
                            Name = "ExcelProcessScopeTag"
                        }, 
                        DisplayName = "ActivityAction`1", 
                        Handler = (System.Activities.Activity)(System.Activities.Statements.Sequence)Init(new System.Activities.Statements.Sequence() {
                        Activities = 
                        {
                            (UiPath.Excel.Activities.Business.ExcelApplicationCard)Init(new UiPath.Excel.Activities.Business.ExcelApplicationCard() {
                            WorkbookPath = new System.Activities.InArgument<System.String>()
                            {
                                Expression = new System.Activities.Expressions.Literal<System.String>() {
                                Value = "MELLETIA.xlsx", 
                                DisplayName = "Literal<String>"
                                }, 
                                EvaluationOrder = -1
                            }, 
                            Password = null, 
                            EditPassword = null, 
                            Visible = true, 
                            CreateNewFile = false, 
                            AutoSave = false, 
                            ReadOnly = false, 
                            KeepExcelFileOpen = false, 
                            TemplatePath = null, 
                            UseTemplate = false, 
                            DisplayName = _rm.GetString("rv16"), 
                            ReadFormatting = new System.Nullable<UiPath.Excel.ReadFormattingOptions>(), 
                            ResizeWindow = UiPath.Excel.Model.ResizeWindowOptions.None, 
                            Body = new System.Activities.ActivityAction<UiPath.Excel.IWorkbookQuickHandle>() {
                                Argument = new System.Activities.DelegateInArgument<UiPath.Excel.IWorkbookQuickHandle>()
                                {
                                    Name = "Excel"
                                }, 
                                DisplayName = "ActivityAction`1", 
                                Handler = (System.Activities.Activity)(System.Activities.Statements.Sequence)Init(new System.Activities.Statements.Sequence() {
                                Activities = 
                                {
                                    (UiPath.Excel.Activities.Business.ExportExcelToCsvX)Init(new UiPath.Excel.Activities.Business.ExportExcelToCsvX() {
                                    FilePath = new System.Activities.InArgument<System.String>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<System.String>() {
                                        Value = "COUREUR.csv", 
                                        DisplayName = "Literal<String>"
                                        }, 
                                        EvaluationOrder = -1
                                    }, 
                                    TargetRange = new System.Activities.InArgument<UiPath.Excel.IReadRangeRef>((System.Activities.Activity<UiPath.Excel.IReadRangeRef>)new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Excel.IReadRangeRef>("Excel.Sheet(\"COUREUR\")")), 
                                    DisplayName = _rm.GetString("rv11")
                                    }, "ExportExcelToCsvX_1"    /* Init Args ID for ExportExcelToCsvX_1 */
                                    ), 
                                    (UiPath.Core.Activities.MessageBox)Init(new UiPath.Core.Activities.MessageBox() {
                                    AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                        Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"), 
                                        DisplayName = "Literal<TimeSpan>"
                                        }, 
                                        EvaluationOrder = -1
                                    }, 
                                    Buttons = null, 
                                    Caption = null, 
                                    Text = new System.Activities.InArgument<System.Object>((System.Activities.Activity<System.Object>)new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv12"))), 
                                    TopMost = null, 
                                    ChosenButton = null, 
                                    DisplayName = "Message de fin de traitement"
                                    }, "MessageBox_1"    /* Init Args ID for MessageBox_1 */
                                    )
                                }, 
                                DisplayName = "Faire"
                                }, "Sequence_3"    /* Init Args ID for Sequence_3 */
                                )
                            }
                            }, "ExcelApplicationCard_1"    /* Init Args ID for ExcelApplicationCard_1 */
                            )
                        }, 
                        DisplayName = "Faire"
                        }, "Sequence_2"    /* Init Args ID for Sequence_2 */
                        )
                    }, 
                    ProcessMode = new System.Nullable<UiPath.Excel.ExcelProcessMode>(), 
                    LaunchMethod = new System.Nullable<UiPath.Excel.ExcelStartMethod>(), 
                    LaunchTimeout = new System.Nullable<int>(), 
                    FileConflictResolution = new System.Nullable<UiPath.Excel.ExcelFileConflictResolution>(), 
                    ExistingProcessAction = new System.Nullable<UiPath.Excel.ExistingExcelProcessAction>(), 
                    DisplayAlerts = new System.Nullable<bool>(), 
                    ShowExcelWindow = new System.Nullable<bool>(), 
                    MacroSettings = new System.Nullable<UiPath.Excel.MacroSetting>(), 
                    DisplayName = "Excel Process Scope"
                    }, "ExcelProcessScopeX_1"    /* Init Args ID for ExcelProcessScopeX_1 */
                    )
                }
            }, "Sequence_1"    /* Init Args ID for Sequence_1 */
            );
        }

        /// <summary>
        /// Holds node-to-ID pairs recorded through InitFromConstructor and serves as the seed for
        /// every IdRefDictionary. Keys use the default equality comparer, so two distinct node
        /// objects never count as the same key.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Records the pair and returns the same node, so a call can wrap an object expression
        /// inline without a temporary variable. This works the same way Init does during
        /// GetImplementation.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if this node object is already a key, so
            // registering the same node twice fails immediately instead of overwriting its ID.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // The caller receives the original reference typed as object and has to cast it back
            // to use it as its real type.
            return node;
        }

        /// <summary>
        /// Maps each node of the most recent build to its ID string. It is replaced at the start of
        /// every GetImplementation call, so it describes only the latest tree plus the seeded
        /// constructor pairs.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary { get; set; }

        private object Init(object node, string idRef)
        {
            // If this ran while IdRefDictionary was still null, it would throw
            // NullReferenceException. A duplicate node throws ArgumentException. Within one build
            // every node is a new object, so each ID appears exactly once.
            this.IdRefDictionary.Add(node, idRef);
            // Returning the same reference lets the typed cast at the call site turn it back into
            // the activity, so the node goes into its parent's Activities or Handler unchanged.
            return node;
        }
    }
}
