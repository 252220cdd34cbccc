/*
 * Defines a workflow activity whose implementation opens an Excel workbook and runs one macro
 * inside it, then shows a confirmation dialog. The constructor prepares things in a set order: it
 * creates the id map, registers the namespaces and assembly references that text expressions
 * resolve against, points Implementation at GetImplementation, and registers the compiled
 * expression root. GetImplementation builds the activity tree from the inside out: macro and
 * message box, then the workbook card, then the process scope, then the outer sequence. Every node
 * it creates is recorded in IdRefDictionary through Init, together with an id string.
 */
namespace JalraVan
{
    
    
    /// <summary>
    /// Marks the activity as browsable in the designer and files it under the "JalraVan" category.
    /// </summary>
    [global::System.ComponentModel.BrowsableAttribute(true)]
    [global::System.ComponentModel.CategoryAttribute("JalraVan")]
    public class Main : global::System.Activities.Activity
    {
        /// <summary>
        /// Display names for three of the activities are read from the "JalraVan.Main" resources in
        /// this assembly; a missing key yields null from GetString.
        /// </summary>
        private global::System.Resources.ResourceManager _rm = new global::System.Resources.ResourceManager("JalraVan.Main", typeof(Main).Assembly);
        public Main()
        {
            // Must be created before anything else, because GetImplementation copies this map and
            // would throw on a null source. Entries added through InitFromConstructor land here.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Namespaces imported for text expressions, so names in the VisualBasicValue strings
            // (the "Excel" handle, the message text) resolve without full qualification.
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>() {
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
                    "UiPath.Excel",
                    "UiPath.Excel.Model",
                    "System.Reflection",
                    "UiPath.Excel.Activities.Business",
                    "UiPath.Shared.Activities"
            });
            // Assemblies the expressions may bind against; framework assemblies sit next to the
            // UiPath Excel and system activity assemblies that supply ExecuteMacroX,
            // ExcelApplicationCard, ExcelProcessScopeX and MessageBox.
            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<global::System.Activities.Expressions.AssemblyReference>() {
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("mscorlib")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("PresentationCore")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("PresentationFramework")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Activities")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Core")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Data")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Data.Common")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing.Common")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing.Primitives")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Linq")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Net.Mail")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.ObjectModel")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Private.CoreLib")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Xaml")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Xml")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Xml.Linq")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("WindowsBase")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Excel.Activities.Design")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Excel")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Excel.Activities")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                    new global::System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.Metadata")}
             });
            // Assigns the method group rather than a built tree, so the tree is only created when
            // the runtime asks for the implementation, and each call gets fresh activity objects.
            this.Implementation = this.GetImplementation;
            // Registers the compiled expression root for this instance, after the namespaces and
            // references above have been set.
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_bj9ii0o670.Main_Expressions(this));
        }
        
        /// <summary>
        /// Builds the tree inside out, because each handler must exist before the parent that takes
        /// it as Body. Trace: var_atemp_1 (macro, then message) becomes the card body, the card
        /// goes into var_atemp_2, var_atemp_2 becomes the process scope body, and the scope goes
        /// into var_atemp_3, which is returned.
        /// </summary>
        private global::System.Activities.Activity GetImplementation()
        {
            // Starts from a copy of the constructor map, so ids added below do not pile up in
            // ConstructorIdRefDictionary across calls. Without the reset, a second call would
            // still succeed, since its nodes are new objects, but the map would keep nodes from
            // earlier trees.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Innermost sequence: its two children run in the order added, so the macro comes
            // first and the dialog second.
            global::System.Activities.Statements.Sequence var_atemp_1 = ((global::System.Activities.Statements.Sequence)(this.Init(new global::System.Activities.Statements.Sequence() {
                        DisplayName = "Faire"}, "Sequence_3")));
            // The Workbook expression "Excel" refers by name to the delegate argument declared on
            // the ExcelApplicationCard body, so renaming one without the other breaks resolution.
            // The macro name is a literal, the Body is an empty sequence ("Sequence_2"), and
            // Result is null, so no return value is captured.
            var_atemp_1.Activities.Add(((global::UiPath.Excel.Activities.Business.ExecuteMacroX)(this.Init(new global::UiPath.Excel.Activities.Business.ExecuteMacroX() {
                        Workbook = new global::System.Activities.InArgument<global::UiPath.Excel.IWorkbookQuickHandle>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::UiPath.Excel.IWorkbookQuickHandle>("Excel")), MacroName = new global::System.Activities.InArgument<string>() {
                            Expression = new global::System.Activities.Expressions.Literal<string>() {
                                        Value = "COMPTAGE_COUREUR", DisplayName = "Literal<String>"}, EvaluationOrder = -1}, Body = new global::System.Activities.ActivityAction() {
                            DisplayName = "ActivityAction", Handler = ((global::System.Activities.Statements.Sequence)(this.Init(new global::System.Activities.Statements.Sequence() {
                                        DisplayName = "Faire"}, "Sequence_2")))}, Result = null, DisplayName = this._rm.GetString("rv13")}, "ExecuteMacroX_1"))));
            // Added after the macro, so the sequence only reaches it once the macro activity has
            // completed. The text is a VisualBasicValue whose expression is a quoted string
            // literal, and AutoCloseAfter is a zero TimeSpan literal. Buttons, Caption and TopMost
            // stay null, and ChosenButton is not bound, so the pressed button is not stored.
            var_atemp_1.Activities.Add(((global::System.Activities.Activity)(this.Init(new global::UiPath.Core.Activities.MessageBox() {
                        Text = new global::System.Activities.InArgument<object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Procédure COMPTAGE_COUREUR lancée avec succès !\"")), AutoCloseAfter = new global::System.Activities.InArgument<global::System.TimeSpan>() {
                            Expression = new global::System.Activities.Expressions.Literal<global::System.TimeSpan>() {
                                        Value = global::System.TimeSpan.Parse("00:00:00"), DisplayName = "Literal<TimeSpan>"}, EvaluationOrder = -1}, Buttons = null, Caption = null, TopMost = null, ChosenButton = null, DisplayName = "Message de fin de traitement"}, "MessageBox_1"))));
            // Middle sequence that holds only the workbook card; it becomes the process scope
            // handler.
            global::System.Activities.Statements.Sequence var_atemp_2 = ((global::System.Activities.Statements.Sequence)(this.Init(new global::System.Activities.Statements.Sequence() {
                        DisplayName = "Faire"}, "Sequence_4")));
            // Opens "MELLETIA_VBA.xlsm", a relative path with no folder, so the file is located
            // relative to wherever the runtime resolves relative paths. The window is visible, no
            // new file or template is used, and autosave, read-only and keep-open are all off. The
            // body's DelegateInArgument named "Excel" hands the workbook handle to var_atemp_1.
            var_atemp_2.Activities.Add(((global::UiPath.Excel.Activities.Business.ExcelApplicationCard)(this.Init(new global::UiPath.Excel.Activities.Business.ExcelApplicationCard() {
                        WorkbookPath = new global::System.Activities.InArgument<string>() {
                            Expression = new global::System.Activities.Expressions.Literal<string>() {
                                        Value = "MELLETIA_VBA.xlsm", DisplayName = "Literal<String>"}, EvaluationOrder = -1}, Password = null, EditPassword = null, Visible = true, CreateNewFile = false, AutoSave = false, ReadOnly = false, KeepExcelFileOpen = false, TemplatePath = null, UseTemplate = false, ReadFormatting = default(global::System.Nullable<global::UiPath.Excel.ReadFormattingOptions>), ResizeWindow = global::UiPath.Excel.Model.ResizeWindowOptions.None, SensitivityOperation = global::UiPath.Excel.ExcelLabelOperation.None, SensitivityLabel = null, Body = new global::System.Activities.ActivityAction<global::UiPath.Excel.IWorkbookQuickHandle>() {
                            Argument = new global::System.Activities.DelegateInArgument<global::UiPath.Excel.IWorkbookQuickHandle>() {
                                        Name = "Excel"}, DisplayName = "ActivityAction`1", Handler = var_atemp_1}, DisplayName = this._rm.GetString("rv17")}, "ExcelApplicationCard_1"))));
            // Outer sequence with a display name from resource key "rv19". It is not passed
            // through Init here; that happens at the return, so it is recorded exactly once.
            global::System.Activities.Statements.Sequence var_atemp_3 = new global::System.Activities.Statements.Sequence() {
                        DisplayName = this._rm.GetString("rv19")};
            // Every nullable setting (process mode, launch method, timeout, conflict handling,
            // alerts, window, macro settings) is left at its default null. The scope's argument
            // "ExcelProcessScopeTag" is declared but not referenced by the inner activities built
            // here.
            var_atemp_3.Activities.Add(((global::UiPath.Excel.Activities.Business.ExcelProcessScopeX)(this.Init(new global::UiPath.Excel.Activities.Business.ExcelProcessScopeX() {
                        Body = new global::System.Activities.ActivityAction<global::UiPath.Excel.IExcelProcess>() {
                            Argument = new global::System.Activities.DelegateInArgument<global::UiPath.Excel.IExcelProcess>() {
                                        Name = "ExcelProcessScopeTag"}, DisplayName = "ActivityAction`1", Handler = var_atemp_2}, ProcessMode = default(global::System.Nullable<global::UiPath.Excel.ExcelProcessMode>), LaunchMethod = default(global::System.Nullable<global::UiPath.Excel.ExcelStartMethod>), LaunchTimeout = default(global::System.Nullable<int>), FileConflictResolution = default(global::System.Nullable<global::UiPath.Excel.ExcelFileConflictResolution>), ExistingProcessAction = default(global::System.Nullable<global::UiPath.Excel.ExistingExcelProcessAction>), DisplayAlerts = default(global::System.Nullable<bool>), ShowExcelWindow = default(global::System.Nullable<bool>), MacroSettings = default(global::System.Nullable<global::UiPath.Excel.MacroSetting>), DisplayName = "Excel Process Scope"}, "ExcelProcessScopeX_1"))));
            // The root is registered last with id "Sequence_1", after all its descendants already
            // have their ids.
            return ((global::System.Activities.Statements.Sequence)(this.Init(var_atemp_3, "Sequence_1")));
        }
        
        /// <summary>
        /// Map from nodes to id strings filled at construction time; GetImplementation uses it as
        /// the seed for IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }
        
        /// <summary>
        /// Records a node built during construction and returns it unchanged, so the call can wrap
        /// an expression inline. Dictionary.Add throws ArgumentException if the same node is
        /// registered twice.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        
        /// <summary>
        /// Replaced at the start of every GetImplementation call, so it only describes the most
        /// recently built tree plus the constructor entries.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }
        
        /// <summary>
        /// Records a node with its id (for example "ExecuteMacroX_1") and returns the same object,
        /// so calls can nest inside the casts used while building the tree. Add throws if a node is
        /// registered twice, which is why the outer sequence is passed through only at the return.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
