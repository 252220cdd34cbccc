#pragma warning disable 1591

namespace SolneTor {
    
    
    /// <summary>
    /// This is a workflow activity whose body is only a built tree. It opens "MELLETIA.xlsx"
    /// relative to the working directory and deletes every sheet whose name contains "CLASSEMENT_".
    /// The Contains check is case-sensitive, so "classement_x" is kept, while "CLASSEMENT_2003" and
    /// "X_CLASSEMENT_" are both deleted. Each deletion shows a box and adds 1 to the counter, so
    /// three matching sheets give a count of 3. AutoSave is true on the workbook card, so the
    /// deletions are written to the file without a separate save step. Every message box has an
    /// AutoCloseAfter of zero.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("SolneTor")]
    public class Main : System.Activities.Activity {
        
        /// <summary>
        /// Resource lookup for the base name SolneTor.Main in this class's assembly.
        /// GetImplementation reads the keys rv19 and rv31 from it for the texts of the per-deletion
        /// box and the count box. The lookup therefore runs on every build of the tree, not once in
        /// the constructor. Each returned string is passed to VisualBasicValue as expression
        /// source, not shown as literal text, so it must be a valid expression. Changing the class
        /// namespace or the embedded resource name breaks the base name, and GetString then throws
        /// MissingManifestResourceException.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("SolneTor.Main", typeof(Main).Assembly);
        
        /// <summary>
        /// Prepares what the runtime needs before the body exists; no activity of the tree is built
        /// here. ConstructorIdRefDictionary must exist before any InitFromConstructor call. The
        /// Implementation factory and the expression root must be in place before the workflow is
        /// validated or run.
        /// </summary>
        public Main() {
            // Starts empty and is copied into IdRefDictionary on every build. Any entry added here
            // through InitFromConstructor therefore shows up in each rebuilt map next to that
            // build's own entries.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Namespaces that the expression texts in the tree are resolved against. They let
            // types behind expressions such as feuille.Name.Contains(...) and the Excel and sheet
            // handles bind without full qualification. Removing one an expression relies on makes
            // that expression fail to resolve.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(new string[] {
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
                            "UiPath.Excel.Activities.Business",
                            "UiPath.Shared.Activities.Business",
                            "UiPath.Shared.Activities",
                            "System.Reflection"}));
            // Assembly references that go with the namespace list above; together they set the
            // scope in which the text expressions are checked. Each entry carries only a simple
            // assembly name, with no version, culture or public key token.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
                            new System.Activities.Expressions.AssemblyReference() {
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
                                AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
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
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}}));
            // Gives the runtime a factory rather than a built tree. Implementation is a
            // Func<Activity>, so GetImplementation runs whenever the runtime asks for the body.
            // Each call produces new activity objects and a new id map.
            this.Implementation = this.GetImplementation;
            // Registers a Main_Expressions instance, built with this activity, as the
            // compiled-expression root for the implementation. The runtime can then look up the
            // Visual Basic expression texts in the tree through that root.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new SolneTor_Expressions.Main_Expressions(this));
        }
        
        /// <summary>
        /// Builds and returns the whole tree on each call. C# evaluates the Init calls inside an
        /// object initializer before the outer Init, so nodes enter IdRefDictionary bottom-up:
        /// DeleteSheetX_1 comes before Sequence_2 and If_1, and Sequence_1 comes last. The process
        /// scope leaves every option null, so none is set here. The workbook card sets
        /// CreateNewFile, UseTemplate, ReadOnly and KeepExcelFileOpen to false, so the workbook at
        /// the literal path is expected to exist and is opened for writing. The delegate argument
        /// names Excel and feuille must match the identifiers in the expression strings that use
        /// them; renaming one side alone leaves the expression unbound.
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // Resets the id map from the constructor-time entries before any Init call below adds
            // to it. Without this line, the first build would call Add on a null property and
            // throw NullReferenceException, and later builds would keep piling onto the previous
            // map. Copying leaves ConstructorIdRefDictionary itself unchanged.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Control runs outer to inner: process scope, then workbook card, then ForEachSheetX
            // over the handle named Excel, binding each sheet to feuille and its position to
            // CurrentIndex. On a name match the Then sequence runs DeleteSheetX, the confirmation
            // box from key rv19, and the counter increment, in that order, so a failed deletion
            // stops that sequence before any box or count. The Else sequence is empty. After the
            // card ends, the box from key rv31 runs, then the fixed end message. For sheets Notes,
            // CLASSEMENT_A and CLASSEMENT_B the counter stays 0, then becomes 1, then 2.
            return this.Init(
                       new System.Activities.Statements.Sequence() {
                           DisplayName = "Suppression des feuilles",
                           Variables = {
                               new System.Activities.Variable<int>() {
                                   // Declared on the outermost sequence, so it is in scope for
                                   // every activity below, including the two boxes that run after
                                   // the workbook card has closed. As a Variable<int> with no
                                   // default it starts at 0. Only the Assign in the Then branch
                                   // changes it, by reading its current value and writing that
                                   // value plus one.
                                   Name = "cptFeuillesSupprimees"}},
                           Activities = {
                               this.Init(
                                   new UiPath.Excel.Activities.Business.ExcelProcessScopeX() {
                                       DisplayName = "Processus Excel",
                                       ProcessMode = null,
                                       LaunchMethod = null,
                                       LaunchTimeout = null,
                                       FileConflictResolution = null,
                                       ExistingProcessAction = null,
                                       DisplayAlerts = null,
                                       ShowExcelWindow = null,
                                       MacroSettings = null,
                                       Body = new System.Activities.ActivityAction<UiPath.Excel.IExcelProcess>() {
                                           Argument = new System.Activities.DelegateInArgument<UiPath.Excel.IExcelProcess>() {
                                               Name = "ExcelProcessScopeTag"},
                                           DisplayName = "ActivityAction`1",
                                           Handler = this.Init(
                                               new System.Activities.Statements.Sequence() {
                                                   DisplayName = "Faire",
                                                   Activities = {
                                                       this.Init(
                                                           new UiPath.Excel.Activities.Business.ExcelApplicationCard() {
                                                               DisplayName = "Processus sur classeur MELLETIA.xlsx",
                                                               WorkbookPath = new System.Activities.InArgument<string>() {
                                                                   Expression = new System.Activities.Expressions.Literal<string>() {
                                                                       Value = "MELLETIA.xlsx",
                                                                       DisplayName = "Literal<String>"}},
                                                               Password = null,
                                                               EditPassword = null,
                                                               AutoSave = true,
                                                               Visible = true,
                                                               TemplatePath = null,
                                                               ReadFormatting = null,
                                                               SensitivityLabel = null,
                                                               Body = new System.Activities.ActivityAction<UiPath.Excel.IWorkbookQuickHandle>() {
                                                                   Argument = new System.Activities.DelegateInArgument<UiPath.Excel.IWorkbookQuickHandle>() {
                                                                       Name = "Excel"},
                                                                   DisplayName = "ActivityAction`1",
                                                                   Handler = this.Init(
                                                                       new System.Activities.Statements.Sequence() {
                                                                           DisplayName = "Faire",
                                                                           Activities = {
                                                                               this.Init(
                                                                                   new UiPath.Excel.Activities.Business.ForEachSheetX() {
                                                                                       DisplayName = "Pour chaque feuille",
                                                                                       Workbook = new System.Activities.InArgument<UiPath.Excel.IWorkbookQuickHandle>(
                                                                                           new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Excel.IWorkbookQuickHandle>(
                                                                                               "Excel")),
                                                                                       Body = new System.Activities.ActivityAction<UiPath.Excel.WorksheetQuickHandle, int>() {
                                                                                           Argument1 = new System.Activities.DelegateInArgument<UiPath.Excel.WorksheetQuickHandle>() {
                                                                                               Name = "feuille"},
                                                                                           Argument2 = new System.Activities.DelegateInArgument<int>() {
                                                                                               Name = "CurrentIndex"},
                                                                                           DisplayName = "ActivityAction`2",
                                                                                           Handler = this.Init(
                                                                                               new System.Activities.Statements.Sequence() {
                                                                                                   DisplayName = "Faire",
                                                                                                   Activities = {
                                                                                                       this.Init(
                                                                                                           new System.Activities.Statements.If() {
                                                                                                               DisplayName = "If",
                                                                                                               Condition = new System.Activities.InArgument<bool>(
                                                                                                                   new Microsoft.VisualBasic.Activities.VisualBasicValue<bool>(
                                                                                                                       "feuille.Name.Contains(\"CLASSEMENT_\")")),
                                                                                                               Then = this.Init(
                                                                                                                   new System.Activities.Statements.Sequence() {
                                                                                                                       DisplayName = "Then",
                                                                                                                       Activities = {
                                                                                                                           this.Init(
                                                                                                                               new UiPath.Excel.Activities.Business.DeleteSheetX() {
                                                                                                                                   DisplayName = "Suppression de la feuille",
                                                                                                                                   Sheet = new System.Activities.InArgument<UiPath.Excel.ISheetRef>(
                                                                                                                                       new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Excel.ISheetRef>(
                                                                                                                                           "feuille"))},
                                                                                                                               "DeleteSheetX_1"),
                                                                                                                           this.Init(
                                                                                                                               new UiPath.Core.Activities.MessageBox() {
                                                                                                                                   DisplayName = "Message de confirmation",
                                                                                                                                   Text = new System.Activities.InArgument<object>(
                                                                                                                                       new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(
                                                                                                                                           _rm.GetString("rv19"))),
                                                                                                                                   AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                                                                                                                                       Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                                                                                                                           Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"))),
                                                                                                                                           DisplayName = "Literal<TimeSpan>"}},
                                                                                                                                   Buttons = null,
                                                                                                                                   Caption = null,
                                                                                                                                   TopMost = null,
                                                                                                                                   ChosenButton = null},
                                                                                                                               "MessageBox_1"),
                                                                                                                           this.Init(
                                                                                                                               new System.Activities.Statements.Assign() {
                                                                                                                                   DisplayName = "Incrémentation du compteur de feuilles supprimées",
                                                                                                                                   To = new System.Activities.OutArgument<int>(
                                                                                                                                       new Microsoft.VisualBasic.Activities.VisualBasicReference<int>() {
                                                                                                                                           ExpressionText = "cptFeuillesSupprimees",
                                                                                                                                           DisplayName = "VisualBasicReference<Int32>"}),
                                                                                                                                   Value = new System.Activities.InArgument<int>(
                                                                                                                                       new Microsoft.VisualBasic.Activities.VisualBasicValue<int>(
                                                                                                                                           "cptFeuillesSupprimees+1"))},
                                                                                                                               "Assign_1")}},
                                                                                                                   "Sequence_2"),
                                                                                                               Else = this.Init(
                                                                                                                   new System.Activities.Statements.Sequence() {
                                                                                                                       DisplayName = "Else"},
                                                                                                                   "Sequence_3")},
                                                                                                           "If_1")}},
                                                                                               "Sequence_4")}},
                                                                                   "ForEachSheetX_1")}},
                                                                       "Sequence_5")},
                                                               CreateNewFile = false,
                                                               UseTemplate = false,
                                                               KeepExcelFileOpen = false,
                                                               ReadOnly = false,
                                                               ResizeWindow = default(UiPath.Excel.Model.ResizeWindowOptions),
                                                               SensitivityOperation = UiPath.Excel.ExcelLabelOperation.None},
                                                           "ExcelApplicationCard_1"),
                                                       this.Init(
                                                           new UiPath.Core.Activities.MessageBox() {
                                                               DisplayName = "Annonce du nombre de feuille supprimées",
                                                               Text = new System.Activities.InArgument<object>(
                                                                   new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(
                                                                       _rm.GetString("rv31"))),
                                                               AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                                                                   Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                                                       Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"))),
                                                                       DisplayName = "Literal<TimeSpan>"}},
                                                               Buttons = null,
                                                               Caption = null,
                                                               TopMost = null,
                                                               ChosenButton = null},
                                                           "MessageBox_4"),
                                                       this.Init(
                                                           new UiPath.Core.Activities.MessageBox() {
                                                               DisplayName = "Message de fin de traitement",
                                                               Text = new System.Activities.InArgument<object>(
                                                                   new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(
                                                                       "\"Fin de traitement\"")),
                                                               AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                                                                   Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                                                       Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"))),
                                                                       DisplayName = "Literal<TimeSpan>"}},
                                                               Buttons = null,
                                                               Caption = null,
                                                               TopMost = null,
                                                               ChosenButton = null},
                                                           "MessageBox_5")}},
                                               "Sequence_6")}},
                                   "ExcelProcessScopeX_1")}},
                       "Sequence_1");
        }
        
        /// <summary>
        /// Records node against its id string and returns the same node with its static type kept,
        /// so each activity can be wrapped inline inside the object initializers of
        /// GetImplementation. Dictionary.Add throws ArgumentException if the same node object comes
        /// twice, so reusing one activity instance in two places of one tree stops the build. Two
        /// different nodes may share an id string, since only keys must be unique.
        /// </summary>
        private T Init<T>(T node, string idRef) {
            // Depends on GetImplementation having set IdRefDictionary first; on a null dictionary
            // this Add throws NullReferenceException.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
        
        /// <summary>
        /// Holds entries that outlive each rebuild: it is created in the constructor, filled
        /// through InitFromConstructor, and copied into every new IdRefDictionary by
        /// GetImplementation.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {
            get;
            set;
        }
        
        /// <summary>
        /// Works like Init but writes to ConstructorIdRefDictionary and returns object, so a caller
        /// gets the node back without its static type and must cast it. As with Init, passing the
        /// same node twice throws ArgumentException from Dictionary.Add.
        /// </summary>
        private object InitFromConstructor(object node, string idRef) {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        
        /// <summary>
        /// Node-to-id map for the most recently built tree. It is replaced, not cleared, at the
        /// start of each GetImplementation call, so a reference held to an earlier map keeps that
        /// build's entries. It stays null until the first build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {
            get;
            set;
        }
    }
}

#pragma warning restore 1591
