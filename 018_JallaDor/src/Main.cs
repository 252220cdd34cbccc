/*
 * Builds a workflow activity as a tree of System.Activities and UiPath activities. The tree opens
 * the workbook Sports.xlsx inside an Excel process scope, reads its "Sports" sheet into a
 * DataTable and shows a message box. It then runs a row loop that assigns a string variable on
 * each row, offers that string as the options of an input dialog, and shows the value the user
 * picks. The constructor registers the namespaces, assembly references and compiled-expression
 * root that the VB expressions rely on, then hands GetImplementation to the runtime as the
 * Implementation delegate. The steps share state only through three workflow variables declared on
 * the outermost Sequence, and they read and write those variables by name. GetImplementation
 * records every node it builds with an id string in IdRefDictionary, which it resets from
 * ConstructorIdRefDictionary on each build.
 */
using System;
using System.Activities;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Reflection;
using System.Resources;
using UiPath.Excel;
using UiPath.Excel.Activities;
using UiPath.Excel.Activities.Business;
using UiPath.Excel.Model;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.DataTableUtilities;
using System.Activities.Statements;
using System.Activities.Expressions;
using UiPath.Shared.Activities.Business;
using System.Activities.Validation;
using System.Activities.XamlIntegration;

namespace JallaDor
{
     /// <summary>
     /// These are standard ComponentModel attributes: Browsable(true) marks the type as displayable
     /// in designers, and Category files it under "JallaDor".
     /// </summary>
     [System.ComponentModel.BrowsableAttribute(true)]
     [System.ComponentModel.CategoryAttribute("JallaDor")]
    public class Main: System.Activities.Activity
    {
        /// <summary>
        /// The base name "JallaDor.Main" has to match the embedded resource name in this assembly.
        /// Otherwise every GetString call below fails to find its key.
        /// </summary>
        private ResourceManager _rm = new ResourceManager("JallaDor.Main", typeof(Main).Assembly);
        
        /// <summary>
        /// The constructor does not build the activity tree. It only attaches namespace and
        /// assembly metadata to this instance and stores a delegate. The tree itself is built
        /// later, when the runtime invokes GetImplementation.
        /// </summary>
        public Main()
        {
            // This must exist before any build, because GetImplementation passes it to the
            // Dictionary copy constructor, which throws ArgumentNullException on null.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Enable root references for expressions.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(
            this
            ,new System.Collections.Generic.List<System.String>() {
                "GlobalConstantsNamespace","GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "System.Xml.Serialization", "UiPath.Core", "UiPath.Core.Activities", "System.ComponentModel", "System.Runtime.Serialization", "UiPath.Excel", "UiPath.Platform.ResourceHandling", "UiPath.Excel.Activities", "System.Reflection", "System.Linq.Expressions", "UiPath.Excel.Activities.Business", "UiPath.Shared.Activities.Business", "UiPath.Excel.Model", "UiPath.Shared.Activities", "UiPath.DataTableUtilities", "System.Numerics"});
            // These references tell the text-expression machinery which assemblies to search for
            // the types named in the VB expressions. For example, the range expression on the read
            // activity yields a UiPath.Excel.IReadRangeRef, so UiPath.Excel must be in this list.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this,new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>() {
                new System.Activities.Expressions.AssemblyReference() {
                    // Each entry wraps an AssemblyName parsed from a bare simple name, so no
                    // version, culture or public key token is pinned.
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Console")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("NPOI.Core")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.SqlClient")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections.Immutable")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq.Parallel")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq.Queryable")},
                new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics")}});
            // Implementation is a Func<Activity>, so assigning the method group means the tree is
            // built whenever the runtime calls it, not once here. Each call produces new activity
            // objects.
            this.Implementation = GetImplementation;
            // Registers an instance of Namespace_sxhj6m96mz.Main_Expressions, constructed with
            // this activity, as the compiled-expression root for this activity's implementation.
            // The CompiledExpressionInvoker API associates this root with the VB expression
            // objects created in GetImplementation.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_sxhj6m96mz.Main_Expressions(this));
        }

        /// <summary>
        /// Builds the tree bottom-up: children are created first and then placed into their
        /// parents, and the outermost Sequence is returned. At run time the steps execute in this
        /// order: Excel scope, first message box, row loop, input dialog, final message box.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // A fresh copy is made on each build, so ids from earlier builds do not accumulate.
            // Whatever InitFromConstructor recorded is carried into every build.
            IdRefDictionary = new Dictionary<object, string>(ConstructorIdRefDictionary);
                // sportPrefere receives the input dialog's Result and is read only by the final
                // message box. Like any Variable<String> without a default, it starts as null.
                var __ActivityBuilder_0001 = new System.Activities.Variable<System.String>()
                {
                    Name = "sportPrefere",
                    Modifiers = System.Activities.VariableModifiers.None,
                };
                // listeSports is written by the Assign inside the row loop and read as the
                // dialog's OptionsString. Every iteration overwrites it, so the dialog sees
                // whatever the assign expression produced on the last row. Any accumulation across
                // rows depends on that expression's text, which is loaded from a resource.
                var __ActivityBuilder_0002 = new System.Activities.Variable<System.String>()
                {
                    Name = "listeSports",
                    Modifiers = System.Activities.VariableModifiers.None,
                };
                // dataTableSports is filled by the read activity's SaveTo and consumed by the row
                // loop. It is declared on the outermost Sequence, so it stays alive after the
                // Excel scope that fills it has closed.
                var __ActivityBuilder_0003 = new System.Activities.Variable<System.Data.DataTable>()
                {
                    Name = "dataTableSports",
                    Modifiers = System.Activities.VariableModifiers.None,
                };
                // This delegate becomes the Excel process scope's Body. Its argument, named
                // "ExcelProcessScopeTag", is how expressions nested inside the scope would refer
                // to the process handle.
                var __ActivityBuilder_0004 = new System.Activities.ActivityAction<UiPath.Excel.IExcelProcess>()
                {
                    Argument = new System.Activities.DelegateInArgument<UiPath.Excel.IExcelProcess>("ExcelProcessScopeTag")
                    {
                    },
                    DisplayName = "ActivityAction`1",
                };
                // The argument name "Excel" is bound by name: the range expression
                // "Excel.Sheet(\"Sports\")" below resolves to this workbook handle. Renaming
                // either one without the other breaks that expression.
                var __ActivityBuilder_0005 = new System.Activities.ActivityAction<UiPath.Excel.IWorkbookQuickHandle>()
                {
                    Argument = new System.Activities.DelegateInArgument<UiPath.Excel.IWorkbookQuickHandle>("Excel")
                    {
                    },
                    DisplayName = "ActivityAction`1",
                };
                // Reads the whole "Sports" sheet with HasHeaders and VisibleOnly set true, so the
                // first row supplies the column names. The result is written to dataTableSports
                // through a VB reference by name. ReadFormatting is left null.
                var __ActivityBuilder_0006 = new UiPath.Excel.Activities.Business.ReadRangeX()
                {
                    Range = new System.Activities.InArgument<UiPath.Excel.IReadRangeRef>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Excel.IReadRangeRef>("Excel.Sheet(\"Sports\")")),
                    ReadFormatting = null,
                    HasHeaders = true,
                    VisibleOnly = true,
                    SaveTo = new System.Activities.OutArgument<System.Data.DataTable>
                    {
                        EvaluationOrder = -1,
                        Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                        {
                            ExpressionText = "dataTableSports",
                            Result = null,
                            DisplayName = "VisualBasicReference<DataTable>",
                        },
                    },
                    DisplayName = "Lecture de la feuille 'Sports'",
                };
                // Records this node under "ReadRangeX_1". The returned node is discarded; only the
                // side effect on IdRefDictionary matters here.
                Init(__ActivityBuilder_0006, "ReadRangeX_1");
                // Wraps the read in a Sequence displayed as "Faire". This Sequence becomes the
                // handler of the workbook delegate.
                var __ActivityBuilder_0007 = new System.Activities.Statements.Sequence()
                {
                    Activities = 
                    {
                        __ActivityBuilder_0006,
                    },
                    DisplayName = "Faire",
                };
                // Records the node; each node may pass through Init only once per build, because
                // Dictionary.Add rejects a key that is already present.
                Init(__ActivityBuilder_0007, "Sequence_9");
                // The handler is attached before the application card below takes this delegate as
                // its Body. The card and the handler therefore share the same delegate object.
                __ActivityBuilder_0005.Handler = __ActivityBuilder_0007;
                // Opens "Sports.xlsx" as a relative path, so the file actually used depends on the
                // directory that path is resolved against. CreateNewFile, AutoSave and Visible are
                // set true; ReadOnly and KeepExcelFileOpen are set false. No password or template
                // is given.
                var __ActivityBuilder_0008 = new UiPath.Excel.Activities.Business.ExcelApplicationCard()
                {
                    WorkbookPath = new System.Activities.InArgument<System.String>
                    {
                        EvaluationOrder = -1,
                        Expression = new System.Activities.Expressions.Literal<System.String>
                        {
                            Value = "Sports.xlsx",
                            Result = null,
                            DisplayName = "Literal<String>",
                        },
                    },
                    Password = null,
                    EditPassword = null,
                    Visible = true,
                    CreateNewFile = true,
                    AutoSave = true,
                    ReadOnly = false,
                    KeepExcelFileOpen = false,
                    TemplatePath = null,
                    UseTemplate = false,
                    ReadFormatting = null,
                    ResizeWindow = UiPath.Excel.Model.ResizeWindowOptions.None,
                    SensitivityOperation = UiPath.Excel.ExcelLabelOperation.None,
                    SensitivityLabel = null,
                    Body = __ActivityBuilder_0005,
                    DisplayName = "Accès au classeur Microsoft Excel 'Sports.xlsx'",
                };
                // Records the card under "ExcelApplicationCard_1".
                Init(__ActivityBuilder_0008, "ExcelApplicationCard_1");
                // Wraps the card in a second "Faire" Sequence, which becomes the handler of the
                // process-scope delegate.
                var __ActivityBuilder_0009 = new System.Activities.Statements.Sequence()
                {
                    Activities = 
                    {
                        __ActivityBuilder_0008,
                    },
                    DisplayName = "Faire",
                };
                // Records the node under "Sequence_8".
                Init(__ActivityBuilder_0009, "Sequence_8");
                // This links the card into the process-scope delegate. After this, only the
                // process scope itself remains to be created for the Excel branch.
                __ActivityBuilder_0004.Handler = __ActivityBuilder_0009;
                // This is the per-row delegate for the loop. Its argument is named "CurrentRow",
                // and that is the name an expression inside the loop body would use to read the
                // current DataRow.
                var __ActivityBuilder_0010 = new System.Activities.ActivityAction<System.Data.DataRow>()
                {
                    Argument = new System.Activities.DelegateInArgument<System.Data.DataRow>("CurrentRow")
                    {
                    },
                    DisplayName = "ActivityAction`1",
                };
                // The assigned value is a VB expression whose text is loaded from resource key
                // "rv28". The ResourceManager looks it up when the tree is built, not when the
                // assign runs, so the current UI culture at build time selects which resource text
                // is used.
                var __ActivityBuilder_0011 = new System.Activities.Statements.Assign()
                {
                    To = new System.Activities.OutArgument<System.String>
                    {
                        EvaluationOrder = -1,
                        Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>
                        {
                            ExpressionText = "listeSports",
                            Result = null,
                            DisplayName = "VisualBasicReference<String>",
                        },
                    },
                    Value = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv28"))),
                    DisplayName = "Construction de la liste des sports",
                };
                // Records the Assign under "Assign_2".
                Init(__ActivityBuilder_0011, "Assign_2");
                // Wraps the Assign in a Sequence displayed as "Enregistrement en cours". This
                // Sequence is the body run for every row.
                var __ActivityBuilder_0012 = new System.Activities.Statements.Sequence()
                {
                    Activities = 
                    {
                        __ActivityBuilder_0011,
                    },
                    DisplayName = "Enregistrement en cours",
                };
                // Records the node under "Sequence_10".
                Init(__ActivityBuilder_0012, "Sequence_10");
                // The loop delegate is complete once its handler is set here; the loop activity
                // below refers to this same delegate as its Body.
                __ActivityBuilder_0010.Handler = __ActivityBuilder_0012;
                // Every setting on the process scope is null, so none of them is overridden here.
                // All Excel access happens inside its body; once it completes, the sheet data
                // survives only in dataTableSports.
                var __ActivityBuilder_0013 = new UiPath.Excel.Activities.Business.ExcelProcessScopeX()
                {
                    Body = __ActivityBuilder_0004,
                    ProcessMode = null,
                    LaunchMethod = null,
                    LaunchTimeout = null,
                    FileConflictResolution = null,
                    ExistingProcessAction = null,
                    DisplayAlerts = null,
                    ShowExcelWindow = null,
                    MacroSettings = null,
                    DisplayName = "Excel Process Scope",
                };
                // Records the scope under "ExcelProcessScopeX_1".
                Init(__ActivityBuilder_0013, "ExcelProcessScopeX_1");
                // The text is a VB expression loaded from resource key "rv21". This box runs after
                // the Excel scope and before the row loop. At that point dataTableSports is
                // already filled, but the loop has not yet assigned listeSports. AutoCloseAfter is
                // a zero TimeSpan, parsed with the invariant culture.
                var __ActivityBuilder_0014 = new UiPath.Core.Activities.MessageBox()
                {
                    Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv21"))),
                    AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                    {
                        EvaluationOrder = -1,
                        Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                        {
                            Value = System.TimeSpan.Parse("00:00:00", System.Globalization.CultureInfo.InvariantCulture),
                            Result = null,
                            DisplayName = "Literal<TimeSpan>",
                        },
                    },
                    Buttons = null,
                    Caption = null,
                    TopMost = null,
                    ChosenButton = null,
                    DisplayName = "Affichage du nombre de sports",
                };
                // Records the box under "MessageBox_2".
                Init(__ActivityBuilder_0014, "MessageBox_2");
                // Iterates dataTableSports, binding each row to CurrentRow. All columns are
                // selected (ColumnNames is null) and ColumnCount is set to the literal 9. If the
                // table has no rows, the body never runs and listeSports keeps its initial value,
                // null.
                var __ActivityBuilder_0015 = new UiPath.Core.Activities.ForEachRow()
                {
                    Body = __ActivityBuilder_0010,
                    ColumnCount = 9,
                    ColumnNames = null,
                    ColumnSelectionType = UiPath.DataTableUtilities.DataColumnSelectionType.All,
                    DisplayName = "Boucle de traitement des enregistrements",
                    Condition = null,
                    MaxIterations = null,
                    CurrentIndex = null,
                    Values = null,
                    DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableSports")),
                };
                // Records the loop under "ForEachRow_1".
                Init(__ActivityBuilder_0015, "ForEachRow_1");
                // Shows a dialog titled "Sport préféré". Label and Options are null, so its
                // choices come only from the string in listeSports. IsPassword and TopMost are
                // false. The value the user picks is written to sportPrefere.
                var __ActivityBuilder_0016 = new UiPath.Core.Activities.InputDialog()
                {
                    Title = new System.Activities.InArgument<System.String>
                    {
                        EvaluationOrder = -1,
                        Expression = new System.Activities.Expressions.Literal<System.String>
                        {
                            Value = "Sport préféré",
                            Result = null,
                            DisplayName = "Literal<String>",
                        },
                    },
                    Label = null,
                    Options = null,
                    OptionsString = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("listeSports")),
                    IsPassword = false,
                    TopMost = new System.Activities.InArgument<System.Boolean>
                    {
                        EvaluationOrder = -1,
                        Expression = new System.Activities.Expressions.Literal<System.Boolean>
                        {
                            Value = false,
                            Result = null,
                            DisplayName = "Literal<Boolean>",
                        },
                    },
                    Result = new System.Activities.OutArgument<System.String>
                    {
                        EvaluationOrder = -1,
                        Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>
                        {
                            ExpressionText = "sportPrefere",
                            Result = null,
                            DisplayName = "VisualBasicReference<String>",
                        },
                    },
                    DisplayName = "Liste déroulante",
                };
                // Records the dialog under "InputDialog_2".
                Init(__ActivityBuilder_0016, "InputDialog_2");
                // Joins the literal prefix with sportPrefere.ToString using VB string "+". Because
                // it is the last step, the variable already holds the dialog's result when this
                // runs.
                var __ActivityBuilder_0017 = new UiPath.Core.Activities.MessageBox()
                {
                    Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"Sport préféré : \" + sportPrefere.ToString")),
                    AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                    {
                        EvaluationOrder = -1,
                        Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                        {
                            Value = System.TimeSpan.Parse("00:00:00", System.Globalization.CultureInfo.InvariantCulture),
                            Result = null,
                            DisplayName = "Literal<TimeSpan>",
                        },
                    },
                    Buttons = null,
                    Caption = null,
                    TopMost = null,
                    ChosenButton = null,
                    DisplayName = "Affichage du sport préféré",
                };
                // Records the box under "MessageBox_4".
                Init(__ActivityBuilder_0017, "MessageBox_4");
                // The order of these five steps matters: the loop reads the table that the scope
                // fills, the dialog reads the string that the loop writes, and the last box reads
                // the dialog's result. Reordering any pair breaks that chain.
                var __ActivityBuilder_0018 = new System.Activities.Statements.Sequence()
                {
                    Activities = 
                    {
                        __ActivityBuilder_0013,
                        __ActivityBuilder_0014,
                        __ActivityBuilder_0015,
                        __ActivityBuilder_0016,
                        __ActivityBuilder_0017,
                    },
                    DisplayName = "Choix d'un sport dans une liste déroulante",
                };
                // Records the inner Sequence under "Sequence_2".
                Init(__ActivityBuilder_0018, "Sequence_2");
                // The three variables live on this outermost Sequence, so they are in scope for
                // every nested activity, including the delegate handlers inside the Excel scope
                // and the row loop. This Sequence shares its display name with the inner one.
                var __ActivityBuilder_0019 = new System.Activities.Statements.Sequence()
                {
                    Variables = 
                    {
                        __ActivityBuilder_0001,
                        __ActivityBuilder_0002,
                        __ActivityBuilder_0003,
                    },
                    Activities = 
                    {
                        __ActivityBuilder_0018,
                    },
                    DisplayName = "Choix d'un sport dans une liste déroulante",
                };
                // Records the root last, under "Sequence_1". After this, the map holds one entry
                // for every activity node created in this build.
                Init(__ActivityBuilder_0019, "Sequence_1");
                // The runtime uses this root as the activity's body. Each call returns a brand-new
                // tree.
                return __ActivityBuilder_0019;
        }

        /// <summary>
        /// Seed map of node to id string. GetImplementation copies it at the start of every build,
        /// so it must be non-null by then. Its setter is internal, so other code in the assembly
        /// can replace it.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Records a node in the seed map and returns the same node. Entries added this way appear
        /// in every IdRefDictionary built afterwards.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node is recorded twice.
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Per-build map of node to id, replaced at the start of each GetImplementation call.
        /// Readers see only the nodes from the most recent build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Records a node under its id and returns it, so a call could also be used inline. The map
        /// is keyed by the node object, so each node must go through Init at most once per build.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // An id string can be repeated across nodes, since only the keys must be unique. A
            // second Add for the same node throws ArgumentException and aborts the build.
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
