/*
 * Defines a workflow activity that opens an Excel process scope, opens the workbook
 * "MELLETIA.xlsm", sorts the sheet "COUREUR" by its "DOSSARD_COUREUR" column and then shows a
 * message box. The constructor registers the namespaces and assembly references that the Visual
 * Basic expressions resolve against, points Implementation at GetImplementation and attaches a
 * compiled-expression root. The workflow runtime calls GetImplementation to obtain the activity
 * tree. That method first resets IdRefDictionary from ConstructorIdRefDictionary, then passes
 * every node it creates through Init, which records the node with its string id. Control moves
 * inward: process scope, workbook, sort, and then the message box once the workbook block has
 * finished.
 */
using System;
using System.Collections.Generic;
using System.Linq.Expressions;
using System.ComponentModel;
using System.Data;
using System.Windows.Markup;
using System.Xml.Serialization;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Reflection;
using System.Net.Mail;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Excel;
using UiPath.Excel.Activities;
using UiPath.Excel.Activities.Business;
using UiPath.Excel.Model;
using UiPath.Excel.Activities.API;
using UiPath.Excel.Activities.API.Models;
using UiPath.Orchestrator.Client.Models;
using Microsoft.VisualBasic.Activities;
using System.Data.SqlClient;
using System.Data.Odbc;
using System.Xml;
using UiPath.Excel.Activities.API.Separated;
using UiPath.Shared.Activities;
using GlobalVariablesNamespace;
using GlobalConstantsNamespace;
namespace TorvaDex
{
    /// <summary>
    /// Listed in the designer under the category "TorvaDex". Its behavior comes entirely from the
    /// tree that GetImplementation returns, not from an Execute override.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("TorvaDex")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Resource lookup for the base name "TorvaDex.Main" in this class's own assembly.
        /// GetImplementation reads two strings from it: the workbook activity's display name and
        /// the message box expression text.
        /// </summary>
        private global::System.Resources.ResourceManager _rm = new global::System.Resources.ResourceManager("TorvaDex.Main", typeof(Main).Assembly);

        /// <summary>
        /// Sets up expression support before any tree is built. The namespace and assembly lists
        /// must be in place so the text expressions inside the tree can be resolved, and
        /// ConstructorIdRefDictionary must exist before GetImplementation copies it.
        /// </summary>
        public Main()
        {
            // Must be non-null before GetImplementation runs, because it is passed to the
            // Dictionary copy constructor there, which throws ArgumentNullException on null.
            this.ConstructorIdRefDictionary = new Dictionary<object, string>();
            // Namespaces the implementation's text expressions are resolved against, such as the
            // Visual Basic value given to the sort range and the message box text.
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] {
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
                "UiPath.Shared.Activities"});
            // Assemblies those same expressions may draw types from. Each entry is identified only
            // by its simple assembly name, with no version or public key.
            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new global::System.Activities.Expressions.AssemblyReference[] {
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("Microsoft.VisualBasic")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("mscorlib")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("PresentationCore")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("PresentationFramework")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Activities")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Core")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Data")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Data.Common")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Data.DataSetExtensions")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing.Common")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing.Primitives")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Linq")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Net.Mail")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.ObjectModel")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Private.CoreLib")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Xaml")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Xml")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Xml.Linq")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("WindowsBase")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Studio.Constants")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Excel.Activities.Design")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Excel")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Excel.Activities")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.DispatchProxy")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.TypeExtensions")}, 
                new global::System.Activities.Expressions.AssemblyReference {
                    AssemblyName = new global::System.Reflection.AssemblyName("System.Reflection.Metadata")}});
            // The runtime invokes this delegate to obtain the body, so the tree is built when the
            // runtime asks for it rather than here in the constructor.
            this.Implementation = this.GetImplementation;
            // Registers Main_Expressions, constructed with this activity, as the root that
            // supplies compiled forms of the implementation's expressions.
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_dako4abnmh.Main_Expressions(this));
        }

        /// <summary>
        /// Builds and returns the full activity tree. Every node is wrapped in Init with a fixed id
        /// such as "SortX_1". Init adds to a dictionary keyed by the node object, and each node
        /// here is a new instance, so every key is unique. The casts only restore the static type
        /// that Init's object return type erased.
        /// </summary>
        private global::System.Activities.Activity GetImplementation()
        {
            // Replaces the map rather than clearing it, so each build starts from a fresh copy of
            // ConstructorIdRefDictionary. Nodes from an earlier build therefore do not linger next
            // to the new ones.
            this.IdRefDictionary = new Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Outermost sequence, holding one child: the Excel process scope. The inner
            // initializers are evaluated before this Init call runs, so ids are added innermost
            // first. "SortColumnX_1" is recorded before "SortX_1", and "Sequence_1" is recorded
            // last.
            return (global::System.Activities.Statements.Sequence)this.Init(new global::System.Activities.Statements.Sequence {
                Activities = {
                    (global::UiPath.Excel.Activities.Business.ExcelProcessScopeX)this.Init(new global::UiPath.Excel.Activities.Business.ExcelProcessScopeX {
                        // The scope hands its body an IExcelProcess through this delegate
                        // argument. Every option set on the scope further down is left at its
                        // default, which is null for each nullable setting.
                        Body = new global::System.Activities.ActivityAction<UiPath.Excel.IExcelProcess> {
                            Argument = new global::System.Activities.DelegateInArgument<UiPath.Excel.IExcelProcess> {
                                // Name under which the process handle is visible to inner
                                // expressions. None of the expressions in this tree refer to it.
                                Name = "ExcelProcessScopeTag"}, 
                            DisplayName = "ActivityAction`1", 
                            Handler = (global::System.Activities.Statements.Sequence)this.Init(new global::System.Activities.Statements.Sequence {
                                // Two steps run in order: the workbook activity with its sort,
                                // then the message box. The message box therefore appears only
                                // after the workbook block completes. Its text is the resource
                                // "rv18" wrapped in a VisualBasicValue, so that resource is
                                // evaluated as expression source rather than shown verbatim, and
                                // it must hold a valid expression.
                                Activities = {
                                        (UiPath.Excel.Activities.Business.ExcelApplicationCard)this.Init(new UiPath.Excel.Activities.Business.ExcelApplicationCard {
                                            WorkbookPath = new global::System.Activities.InArgument<System.String> {
                                                // The workbook is a fixed literal with no folder
                                                // part, so moving or renaming the file means editing
                                                // this value. CreateNewFile and UseTemplate are
                                                // false, so nothing here creates the file.
                                                Expression = new global::System.Activities.Expressions.Literal<string> {
                                                    Value = "MELLETIA.xlsm", 
                                                    Result = default(global::System.Activities.OutArgument<System.String>), 
                                                    DisplayName = "Literal<String>"}, 
                                                EvaluationOrder = -1}, 
                                            Password = default(global::System.Activities.InArgument<System.String>), 
                                            EditPassword = default(global::System.Activities.InArgument<System.String>), 
                                            Visible = true, 
                                            CreateNewFile = false, 
                                            AutoSave = true, 
                                            ReadOnly = false, 
                                            KeepExcelFileOpen = false, 
                                            TemplatePath = default(global::System.Activities.InArgument<System.String>), 
                                            UseTemplate = false, 
                                            ReadFormatting = default(System.Nullable<UiPath.Excel.ReadFormattingOptions>), 
                                            ResizeWindow = default(UiPath.Excel.Model.ResizeWindowOptions), 
                                            SensitivityOperation = default(UiPath.Excel.ExcelLabelOperation), 
                                            SensitivityLabel = default(global::System.Activities.InArgument<global::System.Object>), 
                                            Body = new global::System.Activities.ActivityAction<UiPath.Excel.IWorkbookQuickHandle> {
                                                // The opened workbook is exposed to the body under
                                                // the name "Excel". The sort range expression
                                                // "Excel.Sheet(\"COUREUR\")" looks it up by this
                                                // exact name, so renaming the argument breaks that
                                                // expression.
                                                Argument = new global::System.Activities.DelegateInArgument<UiPath.Excel.IWorkbookQuickHandle> {
                                                    Name = "Excel"}, 
                                                DisplayName = "ActivityAction`1", 
                                                Handler = (global::System.Activities.Statements.Sequence)this.Init(new global::System.Activities.Statements.Sequence {
                                                    // AutoSave is true and ReadOnly is false on the
                                                    // workbook activity, so the sort's changes are left
                                                    // to the workbook activity to save; there is no
                                                    // separate save step in this sequence.
                                                    Activities = {
                                                            (UiPath.Excel.Activities.Business.SortX)this.Init(new UiPath.Excel.Activities.Business.SortX {
                                                                Range = new global::System.Activities.InArgument<UiPath.Excel.IReadWriteRangeRef>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Excel.IReadWriteRangeRef>("Excel.Sheet(\"COUREUR\")")), 
                                                                HasHeaders = true, 
                                                                Body = new global::System.Activities.ActivityAction {
                                                                    // The sort activity's body holds its column rules;
                                                                    // here there is exactly one.
                                                                    DisplayName = "ActivityAction", 
                                                                    Handler = (global::System.Activities.Statements.Sequence)this.Init(new global::System.Activities.Statements.Sequence {
                                                                        // Single sort key. Because HasHeaders is true on the
                                                                        // sort, the first row of the sheet is taken as
                                                                        // headers and the column is matched by its header
                                                                        // text.
                                                                        Activities = {
                                                                                (UiPath.Excel.Activities.Business.SortColumnX)this.Init(new UiPath.Excel.Activities.Business.SortColumnX {
                                                                                    ColumnName = new global::System.Activities.InArgument<System.String> {
                                                                                        Expression = new global::System.Activities.Expressions.Literal<string> {
                                                                                            // This header text must match the sheet's header.
                                                                                            // SortDirection is left at the enum's default value.
                                                                                            Value = "DOSSARD_COUREUR", 
                                                                                            Result = default(global::System.Activities.OutArgument<System.String>), 
                                                                                            DisplayName = "Literal<String>"}, 
                                                                                        EvaluationOrder = -1}, 
                                                                                    SortDirection = default(UiPath.Excel.Activities.Business.SortDirectionType), 
                                                                                    DisplayName = "Colonne de tri et ordre"}, "SortColumnX_1")}, 
                                                                            DisplayName = "Faire"}, "Sequence_3")}, 
                                                                DisplayName = "Paramètrage du tri"}, "SortX_1")}, 
                                                        DisplayName = "Tri des enregistrements"}, "Sequence_4")}, 
                                            DisplayName = this._rm.GetString("rv17")}, "ExcelApplicationCard_1"), 
                                        (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox {
                                            Text = new global::System.Activities.InArgument<global::System.Object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Object>(this._rm.GetString("rv18"))), 
                                            AutoCloseAfter = new global::System.Activities.InArgument<global::System.TimeSpan> {
                                                // The auto-close delay is a literal rather than an
                                                // expression, parsed from text with the invariant
                                                // culture.
                                                Expression = new global::System.Activities.Expressions.Literal<global::System.TimeSpan> {
                                                    // "00:00:00" converts to TimeSpan.Zero. The
                                                    // remaining message box options (buttons, caption,
                                                    // topmost and chosen button) are left unset.
                                                    Value = ((global::System.TimeSpan)(global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(global::System.TimeSpan)).ConvertFromInvariantString("00:00:00"))), 
                                                    Result = default(global::System.Activities.OutArgument<System.TimeSpan>), 
                                                    DisplayName = "Literal<TimeSpan>"}, 
                                                EvaluationOrder = -1}, 
                                            Buttons = default(global::System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>), 
                                            Caption = default(global::System.Activities.InArgument<System.String>), 
                                            TopMost = default(global::System.Activities.InArgument<System.Boolean>), 
                                            ChosenButton = default(global::System.Activities.OutArgument<System.String>), 
                                            DisplayName = "Message de fin de traitement"}, "MessageBox_1")}, 
                                    DisplayName = "Faire"}, "Sequence_2")}, 
                        ProcessMode = default(System.Nullable<UiPath.Excel.ExcelProcessMode>), 
                        LaunchMethod = default(System.Nullable<UiPath.Excel.ExcelStartMethod>), 
                        LaunchTimeout = default(System.Nullable<System.Int32>), 
                        FileConflictResolution = default(System.Nullable<UiPath.Excel.ExcelFileConflictResolution>), 
                        ExistingProcessAction = default(System.Nullable<UiPath.Excel.ExistingExcelProcessAction>), 
                        DisplayAlerts = default(System.Nullable<System.Boolean>), 
                        ShowExcelWindow = default(System.Nullable<System.Boolean>), 
                        MacroSettings = default(System.Nullable<UiPath.Excel.MacroSetting>), 
                        DisplayName = "Excel Process Scope"}, "ExcelProcessScopeX_1")}, 
                DisplayName = "Processus UiPath de tri de la feuille COUREUR"}, "Sequence_1");
        }

        /// <summary>
        /// Id map that InitFromConstructor adds to. Every GetImplementation call copies it as the
        /// starting content of IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }

        /// <summary>
        /// Records a node with its id in ConstructorIdRefDictionary and returns the same node, so
        /// the call can sit inline inside an object initializer. Add throws ArgumentException if
        /// the same node is recorded twice.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Maps each node of the most recently built tree to its string id, for example the
        /// MessageBox instance to "MessageBox_1". It is reassigned at the start of every
        /// GetImplementation call and stays null until the first build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }

        /// <summary>
        /// Same pattern as InitFromConstructor, but it writes to IdRefDictionary. It relies on
        /// GetImplementation having assigned that dictionary first; otherwise the Add call throws
        /// NullReferenceException.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
