/*
 * Counts the worksheets of one Excel workbook and shows the total in a message box, built as a
 * Windows Workflow activity whose body is assembled on demand. The constructor registers the
 * namespaces and assembly references that the Visual Basic expression text is resolved against. It
 * then points Implementation at GetImplementation and attaches the compiled expression root.
 * GetImplementation builds the tree from the inside out: a per-sheet action that increments the
 * variable nombreFeuilles sits inside a sheet loop, then a workbook card, then a process scope,
 * and a message box that reads the final count runs after them. Every node passes through Init,
 * which records its id in IdRefDictionary; that dictionary is reset from
 * ConstructorIdRefDictionary on each build.
 */
using Microsoft.VisualBasic.Activities;
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.Diagnostics;
using System.Net.Mail;
using System.Xml;
using UiPath.Core;
using UiPath.Core.Activities;
using System.Windows.Markup;
using GlobalVariablesNamespace;
using GlobalConstantsNamespace;
using UiPath.Excel;
using UiPath.Excel.Activities.Business;
using UiPath.Excel.Model;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Business;
using System.Reflection;

namespace COMPTAGE_NOMBRE_FEUILLES
{
    /// <summary>
    /// Browsable(true) keeps the activity listed in designers that honour ComponentModel
    /// attributes, and Category files it under the project's own label.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("COMPTAGE_NOMBRE_FEUILLES")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Runs once per instance. Everything set here must be in place before the workflow runtime
        /// asks for the implementation, because the expression text in the tree is resolved against
        /// these settings.
        /// </summary>
        public Main() {
            // Starts empty and serves as the seed that GetImplementation copies into
            // IdRefDictionary, so any id registered here would show up in every tree that is
            // built.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Imports visible to expression text such as "nombreFeuilles + 1" and the str call in
            // the final message. str comes from the Microsoft.VisualBasic entry, so removing that
            // namespace would leave the message expression unresolvable.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>() {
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
                    "UiPath.Excel.Activities.Business",
                    "UiPath.Excel.Model",
                    "UiPath.Shared.Activities",
                    "UiPath.Shared.Activities.Business",
                    "System.Reflection"});
            // Assemblies searched when expression text names a type. They include the Excel and
            // core activity assemblies whose types appear in the delegate arguments and in the
            // workbook handle expression "Excel".
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>() {
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("Microsoft.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("mscorlib")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("PresentationCore")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("PresentationFramework")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.ComponentModel.TypeConverter")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Core")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Data")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Data.Common")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Data.DataSetExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Drawing")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Drawing.Common")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Drawing.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Net.Mail")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.ObjectModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Private.CoreLib")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Xaml")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Xml")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Xml.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.UiAutomation.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("WindowsBase")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.Studio.Constants")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.Excel.Activities.Design")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.Excel.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.Excel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.Mail.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.Testing.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.OCR.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.UIAutomationCore")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.Workflow")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("NPOI")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Memory.Data")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Console")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Configuration.ConfigurationManager")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Security.Permissions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.ComponentModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Memory")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Private.Uri")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.System.Activities.Design")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.System.Activities.ViewModels")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("UiPath.UIAutomationNext.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Reflection.DispatchProxy")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Reflection.TypeExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.Reflection.Metadata")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("System.CodeDom")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("Microsoft.VisualBasic.Forms")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new AssemblyName("Microsoft.VisualBasic.Core")}});
            // Implementation is a Func<Activity>, so the runtime calls GetImplementation itself
            // and gets a freshly built activity tree on each call rather than one shared instance.
            this.Implementation = this.GetImplementation;
            // Registers an object built from this instance as the compiled expression root for the
            // implementation's expressions, alongside the namespace and reference lists set above.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_0619.Main_Expressions(this));
        }
        /// <summary>
        /// The delegate actions are declared first and their handlers filled in from the innermost
        /// outward, because each outer handler embeds the inner action object and so must exist
        /// before it is wired in. The returned Sequence declares nombreFeuilles, so every nested
        /// activity reads and writes the same counter.
        /// </summary>
        private Activity GetImplementation() {
            // Each build gets its own copy of the seed. Entries from an earlier tree therefore
            // don't pile up, and the constructor's dictionary stays unchanged.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The counter. Its default literal 0 is applied when the enclosing Sequence starts. A
            // workbook on which the loop never runs its body leaves it at 0, and the message then
            // reports zero.
            System.Activities.Variable<int> nombreFeuilles_1 = new System.Activities.Variable<int>() {
                Name = "nombreFeuilles",
                Default = new System.Activities.Expressions.Literal<int>() {
                        Value = 0, Result = null, DisplayName = "Literal<Int32>"}
            };
            // Body given to the Excel process scope. The scope invokes it with an IExcelProcess
            // through the argument named ExcelProcessScopeTag.
            System.Activities.ActivityAction<UiPath.Excel.IExcelProcess> Excel_Scope_ActivityAction_1 = new System.Activities.ActivityAction<UiPath.Excel.IExcelProcess> {
                Argument = ((System.Activities.DelegateInArgument<UiPath.Excel.IExcelProcess>)(new System.Activities.DelegateInArgument<UiPath.Excel.IExcelProcess>() {
                    Name = "ExcelProcessScopeTag"}))
            };
            // Body of the workbook card. Its argument is named Excel, and the loop's Workbook
            // expression "Excel" refers to that name, so renaming one without the other cuts off
            // the loop's input.
            System.Activities.ActivityAction<UiPath.Excel.IWorkbookQuickHandle> ExcelApplicationScope_ActivityAction_1 = new System.Activities.ActivityAction<UiPath.Excel.IWorkbookQuickHandle> {
                Argument = ((System.Activities.DelegateInArgument<UiPath.Excel.IWorkbookQuickHandle>)(new System.Activities.DelegateInArgument<UiPath.Excel.IWorkbookQuickHandle>() {
                    Name = "Excel"}))
            };
            // Per-sheet body of the loop, which receives the current worksheet handle and its
            // index as its two arguments. The count comes from incrementing, so the result equals
            // the number of times the loop invokes this body.
            System.Activities.ActivityAction<UiPath.Excel.WorksheetQuickHandle, int> ForEachWorksheet_ActivityAction_2 = new System.Activities.ActivityAction<UiPath.Excel.WorksheetQuickHandle, int> {
                Argument1 = ((System.Activities.DelegateInArgument<UiPath.Excel.WorksheetQuickHandle>)(new System.Activities.DelegateInArgument<UiPath.Excel.WorksheetQuickHandle>() {
                    Name = "CurrentSheet"})),
                Argument2 = ((System.Activities.DelegateInArgument<int>)(new System.Activities.DelegateInArgument<int>() {
                    Name = "CurrentIndex"}))
            };
            // The target is a reference expression and the value is a value expression, both
            // naming nombreFeuilles, so each pass reads the current count and writes back one
            // more. For a workbook with three sheets the variable goes 0, 1, 2, 3, and the message
            // box later reads 3.
            ForEachWorksheet_ActivityAction_2.Handler = ((Sequence)(Init(new System.Activities.Statements.Sequence() {
                Activities = {
                    ((System.Activities.Statements.Assign)(Init(new System.Activities.Statements.Assign() {
                        To = ((System.Activities.OutArgument<int>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<int>() {
                            ExpressionText = "nombreFeuilles", Result = null, DisplayName = "VisualBasicReference<Int32>"})),
                        Value = ((System.Activities.InArgument<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("nombreFeuilles + 1"))),
                        DisplayName = "Assign"}, "Assign_2")))},
                DisplayName = "Faire"}, "Sequence_4")));
            ForEachWorksheet_ActivityAction_2.DisplayName = "ActivityAction`2";
            // Wraps the loop in a Sequence. ForEachSheetX gets its workbook from the expression
            // "Excel", which resolves to the argument of the enclosing action rather than to a
            // workflow variable.
            ExcelApplicationScope_ActivityAction_1.Handler = ((Sequence)(Init(new System.Activities.Statements.Sequence() {
                Activities = {
                    ((UiPath.Excel.Activities.Business.ForEachSheetX)(Init(new UiPath.Excel.Activities.Business.ForEachSheetX() {
                        DisplayName = "Parcours des feuilles",
                        Workbook = ((System.Activities.InArgument<UiPath.Excel.IWorkbookQuickHandle>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Excel.IWorkbookQuickHandle>("Excel"))),
                        Body = ForEachWorksheet_ActivityAction_2}, "ForEachSheetX_1")))},
                DisplayName = "Faire"}, "Sequence_3")));
            ExcelApplicationScope_ActivityAction_1.DisplayName = "ActivityAction`1";
            // Places the workbook card inside the process scope, so the workbook is handled within
            // the process that the scope provides. CreateNewFile is false and UseTemplate is
            // false, so the named path is opened rather than created. The flags open the file
            // writable with AutoSave on, even though nothing in the body changes a cell.
            Excel_Scope_ActivityAction_1.Handler = ((Sequence)(Init(new System.Activities.Statements.Sequence() {
                Activities = {
                    ((UiPath.Excel.Activities.Business.ExcelApplicationCard)(Init(new UiPath.Excel.Activities.Business.ExcelApplicationCard() {
                        Password = null,
                        ReadFormatting = default(System.Nullable<UiPath.Excel.ReadFormattingOptions>),
                        CreateNewFile = false,
                        DisplayName = "Processus UiPath sur le classeur Excel MELLETIA.xlsx",
                        ResizeWindow = default(UiPath.Excel.Model.ResizeWindowOptions),
                        WorkbookPath = ((System.Activities.InArgument<string>)(new System.Activities.Expressions.Literal<string>() {
                            Value = "MELLETIA.xlsx", Result = null, DisplayName = "Literal<String>"})),
                        Body = ExcelApplicationScope_ActivityAction_1,
                        EditPassword = null,
                        Visible = true,
                        AutoSave = true,
                        ReadOnly = false,
                        KeepExcelFileOpen = false,
                        TemplatePath = null,
                        UseTemplate = false}, "ExcelApplicationCard_1")))},
                DisplayName = "Faire"}, "Sequence_2")));
            Excel_Scope_ActivityAction_1.DisplayName = "ActivityAction`1";
            // The root Sequence runs the process scope first and the message box second. Because
            // it owns nombreFeuilles, the count gathered inside the scope is still readable
            // afterwards. The message uses VB str, which puts a leading space before a
            // non-negative number, so three sheets give "comporte  3 feuilles" with two spaces.
            // AutoCloseAfter is a zero TimeSpan parsed with the invariant culture.
            return ((Sequence)(Init(new System.Activities.Statements.Sequence() {
                Variables = {
                    nombreFeuilles_1},
                Activities = {
                    ((UiPath.Excel.Activities.Business.ExcelProcessScopeX)(Init(new UiPath.Excel.Activities.Business.ExcelProcessScopeX() {
                        Body = Excel_Scope_ActivityAction_1,
                        DisplayName = "Excel Process Scope",
                        DisplayAlerts = default(System.Nullable<bool>),
                        ExistingProcessAction = default(System.Nullable<UiPath.Excel.ExistingExcelProcessAction>),
                        FileConflictResolution = default(System.Nullable<UiPath.Excel.ExcelFileConflictResolution>),
                        LaunchMethod = default(System.Nullable<UiPath.Excel.ExcelStartMethod>),
                        LaunchTimeout = default(System.Nullable<int>),
                        MacroSettings = default(System.Nullable<UiPath.Excel.MacroSetting>),
                        ProcessMode = default(System.Nullable<UiPath.Excel.ExcelProcessMode>),
                        ShowExcelWindow = default(System.Nullable<bool>)}, "ExcelProcessScopeX_1"))),
                    ((UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                        DisplayName = "Message de fin de traitement",
                        Caption = null,
                        Text = ((System.Activities.InArgument<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Le classeur MELLETIA.xlsx comporte \" + str(nombreFeuilles) + \" feuilles (onglets)\""))),
                        Buttons = null,
                        TopMost = null,
                        AutoCloseAfter = ((System.Activities.InArgument<System.TimeSpan>)(new System.Activities.Expressions.Literal<System.TimeSpan>() {
                            Value = System.TimeSpan.Parse("00:00:00", System.Globalization.CultureInfo.InvariantCulture), Result = null, DisplayName = "Literal<TimeSpan>"})),
                        ChosenButton = null}, "MessageBox_1")))},
                DisplayName = "Processus UiPath",
                }, "Sequence_1"))
);
        }
        /// <summary>
        /// Seed mapping created by the constructor. GetImplementation copies it instead of writing
        /// into it, so it keeps whatever the constructor left there.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        private object InitFromConstructor(object node, string idRef) {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Maps each node built by the latest GetImplementation call to its id string, such as
        /// "Assign_2" for the increment. It is replaced at the start of every build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Registers a node under its id and returns the same object, so the builder can wrap each
        /// object initializer inline and cast the result back to its concrete type.
        /// </summary>
        private object Init(object node, string idRef) {
            // Dictionary.Add throws ArgumentException if the same node is registered twice, so
            // each node must pass through Init exactly once per build. The fresh dictionary per
            // build ensures that a second call doesn't collide with the first.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
