/*
 * Defines a workflow activity that loads the rows of the personnes table through an ODBC query,
 * asks the user for a surname and a first name, looks the surname up in the loaded table, and
 * reports through message boxes whether the record exists and whether its stored first name
 * matches. The constructor registers VB namespaces, assembly references and a compiled expression
 * root, then points Implementation at GetImplementation, which builds the activity tree when
 * called. Five sequence variables carry data between steps: the query fills the table, the dialogs
 * fill the two typed names, and the lookup fills the stored first name and the row index that the
 * nested If tests read. Each node is passed through Init, which records it with an id string in
 * IdRefDictionary, a map rebuilt from ConstructorIdRefDictionary at the start of each build.
 */
namespace TeldeNex
{
    /// <summary>
    /// Browsable(true) keeps the activity visible in designers, and the Category attribute groups
    /// it under "TeldeNex" in component-model property and toolbox views.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("TeldeNex")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Resource names here match the "rv.." keys read below; a key missing from the embedded
        /// "TeldeNex.Main" resources makes GetString return null for that message or display name.
        /// </summary>
        private global::System.Resources.ResourceManager _rm = new global::System.Resources.ResourceManager("TeldeNex.Main", typeof(Main).Assembly);

        /// <summary>
        /// The order matters: the dictionary must exist before anything could call
        /// InitFromConstructor, and the namespaces, references and expression root must be attached
        /// before the implementation is built and its VB expressions are resolved.
        /// </summary>
        public Main()
        {
            // Starts empty; GetImplementation copies it into IdRefDictionary, so any entries
            // placed here by InitFromConstructor become the starting set for every build.
            ConstructorIdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string>();
            // These imports let the VB expression texts below, such as "numeroEnregistrement <>
            // -1", resolve type names like DataTable without full qualification; dropping a
            // namespace that an expression relies on breaks that expression's resolution.
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new global::System.Collections.Generic.List<string>(){"GlobalConstantsNamespace", "GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "Microsoft.VisualBasic.CompilerServices", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "System.Xml.Serialization", "UiPath.Core", "UiPath.Core.Activities", "UiPath.Database"});
            // Assembly references that pair with the namespace list above; the UiPath.Database and
            // UiPath.System entries supply the ExecuteQuery, MessageBox, InputDialog and
            // LookupDataTable types used in the tree.
            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new global::System.Collections.Generic.List<global::System.Activities.Expressions.AssemblyReference>(){new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("Microsoft.VisualBasic")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("mscorlib")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("PresentationCore")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("PresentationFramework")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Activities")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Collections")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel.Primitives")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Core")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Data")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Data.Common")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Linq")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.ObjectModel")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Private.CoreLib")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.ServiceModel")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.ValueTuple")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Xaml")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Xml")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("System.Xml.Linq")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Database")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Database.Activities")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities.Design")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Workflow")}, new global::System.Activities.Expressions.AssemblyReference() {AssemblyName = new global::System.Reflection.AssemblyName("WindowsBase")}});
            // Assigning a method group rather than a built tree defers construction until the
            // runtime asks for the implementation, and GetImplementation runs each time that
            // delegate is invoked.
            this.Implementation = GetImplementation;
            // Hands the runtime a Main_Expressions object bound to this activity as the root for
            // compiled expressions, so the VB text expressions in the tree can be evaluated
            // through that object instead of being interpreted from text.
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_ex6cp55bxb.Main_Expressions(this));
        }

        /// <summary>
        /// Returns one outer Sequence whose children run in this order: query, count message, name
        /// entry, lookup, then the found/not-found branch. Each call creates new nodes and
        /// variables, so trees from separate calls share no objects.
        /// </summary>
        private global::System.Activities.Activity GetImplementation()
        {
            // Rebuilding the map from the constructor entries on every call keeps ids from an
            // earlier build from piling up; without the reset, calling Init on a node already
            // present would make Dictionary.Add throw.
            this.IdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
            // Declared in the outer Sequence, so every child activity can reach it; the VB
            // expressions find it only by the exact text of Name, so renaming the variable also
            // requires editing each ExpressionText and VisualBasicValue string that mentions it.
            global::System.Activities.Variable<global::System.Data.DataTable> dataTablePersonnes = new global::System.Activities.Variable<global::System.Data.DataTable>()
            {
                Name = "dataTablePersonnes",
                Modifiers = global::System.Activities.VariableModifiers.None,
            };
            global::System.Activities.Variable<string> nomPersonne = new global::System.Activities.Variable<string>()
            {
                Name = "nomPersonne",
                Modifiers = global::System.Activities.VariableModifiers.None,
            };
            global::System.Activities.Variable<string> prenomPersonne = new global::System.Activities.Variable<string>()
            {
                Name = "prenomPersonne",
                Modifiers = global::System.Activities.VariableModifiers.None,
            };
            global::System.Activities.Variable<string> prenomPersonneBDD = new global::System.Activities.Variable<string>()
            {
                Name = "prenomPersonneBDD",
                Modifiers = global::System.Activities.VariableModifiers.None,
            };
            // Receives the lookup's row index; the later If treats -1 as "surname not found", and
            // any other value sends control into the first-name check.
            global::System.Activities.Variable<int> numeroEnregistrement = new global::System.Activities.Variable<int>()
            {
                Name = "numeroEnregistrement",
                Modifiers = global::System.Activities.VariableModifiers.None,
            };
            // Init returns its argument unchanged, so the cast to Activity is all that is needed
            // to hand back the registered Sequence.
            return (global::System.Activities.Activity)this.Init(new global::System.Activities.Statements.Sequence()
            {
                Variables = {dataTablePersonnes, nomPersonne, prenomPersonne, prenomPersonneBDD, numeroEnregistrement},
                Activities = {
                    (global::System.Activities.Activity)this.Init(new global::UiPath.Database.Activities.ExecuteQuery()
                    {
                        // With CommandType.Text this literal is sent as raw SQL; select * means
                        // columns are reached later by position, so the lookup's indexes depend on
                        // the table's column order.
                        Sql = new global::System.Activities.InArgument<string>(new global::System.Activities.Expressions.Literal<string>()
                        {
                            Value = "select * from personnes",
                            DisplayName = "Literal<String>",
                        }),
                        DataTable = new global::System.Activities.OutArgument<global::System.Data.DataTable>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<global::System.Data.DataTable>()
                        {
                            ExpressionText = "dataTablePersonnes",
                            DisplayName = "VisualBasicReference<DataTable>",
                        }),
                        ProviderName = new global::System.Activities.InArgument<string>(new global::System.Activities.Expressions.Literal<string>()
                        {
                            // The ODBC provider name tells ExecuteQuery which ADO.NET factory to
                            // use to open a connection from the connection string that follows.
                            Value = "System.Data.Odbc",
                            DisplayName = "Literal<String>",
                        }),
                        ConnectionString = new global::System.Activities.InArgument<string>(new global::System.Activities.Expressions.Literal<string>()
                        {
                            Value = "Dsn=UIPATH_MYSQL;uid=root",
                            DisplayName = "Literal<String>",
                        }),
                        ConnectionSecureString = null,
                        ExistingDbConnection = null,
                        CommandType = global::System.Data.CommandType.Text,
                        Parameters = new global::System.Collections.Generic.Dictionary<string, global::System.Activities.Argument>(),
                        ContinueOnError = null,
                        TimeoutMS = null,
                        DisplayName = "Connexion \u00e0 la BDD et ex\u00e9cution requ\u00eate SQL",
                    }, "ExecuteQuery_1"),
                    (global::System.Activities.Activity)this.Init(new global::UiPath.Core.Activities.MessageBox()
                    {
                        // VisualBasicValue parses its argument as VB code, so the resource stored
                        // under "rv16" must hold a valid VB expression rather than plain display
                        // text; it is evaluated when the message box runs, after the query has
                        // filled the table.
                        Text = new global::System.Activities.InArgument<object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv16"))),
                        AutoCloseAfter = new global::System.Activities.InArgument<global::System.TimeSpan>(new global::System.Activities.Expressions.Literal<global::System.TimeSpan>()
                        {
                            // The invariant TimeSpan converter turns "00:00:00" into a zero
                            // TimeSpan; the same conversion is repeated for each message box
                            // below.
                            Value = ((global::System.TimeSpan)(global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(global::System.TimeSpan))).ConvertFromInvariantString("00:00:00")),
                            DisplayName = "Literal<TimeSpan>",
                        }),
                        Buttons = null,
                        Caption = null,
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = "Nombre d'enregistrements",
                    }, "MessageBox_1"),
                    (global::System.Activities.Activity)this.Init(new global::System.Activities.Statements.Sequence()
                    {
                        // Groups the two prompts; the surname dialog runs before the first-name
                        // dialog, and both finish before the lookup, which reads nomPersonne, and
                        // before the later If, which reads prenomPersonne.
                        Activities = {
                            (global::System.Activities.Activity)this.Init(new global::UiPath.Core.Activities.InputDialog()
                            {
                                Title = new global::System.Activities.InArgument<string>(new global::System.Activities.Expressions.Literal<string>()
                                {
                                    Value = "NOM",
                                    DisplayName = "Literal<String>",
                                }),
                                Label = new global::System.Activities.InArgument<string>(new global::System.Activities.Expressions.Literal<string>()
                                {
                                    Value = "NOM",
                                    DisplayName = "Literal<String>",
                                }),
                                Options = null,
                                OptionsString = null,
                                IsPassword = false,
                                TopMost = new global::System.Activities.InArgument<bool>(new global::System.Activities.Expressions.Literal<bool>()
                                {
                                    Value = false,
                                    DisplayName = "Literal<Boolean>",
                                }),
                                Result = new global::System.Activities.OutArgument<string>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<string>()
                                {
                                    // The dialog's result lands in nomPersonne, which is the value
                                    // the lookup searches for.
                                    ExpressionText = "nomPersonne",
                                    DisplayName = "VisualBasicReference<String>",
                                }),
                                DisplayName = "NOM de l\'enregistrement \u00e0 rechercher",
                            }, "InputDialog_3"),
                            (global::System.Activities.Activity)this.Init(new global::UiPath.Core.Activities.InputDialog()
                            {
                                Title = new global::System.Activities.InArgument<string>(new global::System.Activities.Expressions.Literal<string>()
                                {
                                    Value = "Pr\u00e9nom",
                                    DisplayName = "Literal<String>",
                                }),
                                Label = new global::System.Activities.InArgument<string>(new global::System.Activities.Expressions.Literal<string>()
                                {
                                    Value = "Pr\u00e9nom",
                                    DisplayName = "Literal<String>",
                                }),
                                Options = null,
                                OptionsString = null,
                                IsPassword = false,
                                TopMost = new global::System.Activities.InArgument<bool>(new global::System.Activities.Expressions.Literal<bool>()
                                {
                                    Value = false,
                                    DisplayName = "Literal<Boolean>",
                                }),
                                Result = new global::System.Activities.OutArgument<string>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<string>()
                                {
                                    // Stores the typed first name in prenomPersonne; the lookup
                                    // does not use it, only the inner If compares it against the
                                    // value read from the table.
                                    ExpressionText = "prenomPersonne",
                                    DisplayName = "VisualBasicReference<String>",
                                }),
                                DisplayName = "Pr\u00e9nom de l\'enregistrement \u00e0 rechercher",
                            }, "InputDialog_5"),
                        },
                        DisplayName = "Saisie du NOM et du Pr\u00e9nom",
                    }, "Sequence_3"),
                    (global::System.Activities.Activity)this.Init(new global::UiPath.Core.Activities.LookupDataTable()
                    {
                        // Searches the table the query filled; the lookup runs after both dialogs,
                        // so nomPersonne already holds the typed surname.
                        DataTable = new global::System.Activities.InArgument<global::System.Data.DataTable>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Data.DataTable>("dataTablePersonnes")),
                        LookupValue = new global::System.Activities.InArgument<string>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<string>("nomPersonne")),
                        LookupColumnIndex = new global::System.Activities.InArgument<global::System.Nullable<int>>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Nullable<int>>("1")),
                        LookupColumnName = null,
                        LookupDataColumn = null,
                        TargetColumnIndex = new global::System.Activities.InArgument<global::System.Nullable<int>>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Nullable<int>>("2")),
                        TargetColumnName = null,
                        TargetDataColumn = null,
                        CellValue = new global::System.Activities.OutArgument<string>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<string>()
                        {
                            ExpressionText = "prenomPersonneBDD",
                            DisplayName = "VisualBasicReference<String>",
                        }),
                        RowIndex = new global::System.Activities.OutArgument<int>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<int>()
                        {
                            // The matching row's index goes to numeroEnregistrement, the only
                            // value the outer If reads to decide between the found and not-found
                            // branches.
                            ExpressionText = "numeroEnregistrement",
                            DisplayName = "VisualBasicReference<Int32>",
                        }),
                        DisplayName = "Recherche de l\'enregistrement",
                    }, "LookupDataTable_1"),
                    (global::System.Activities.Activity)this.Init(new global::System.Activities.Statements.If()
                    {
                        // The escaped characters form the VB not-equal operator, so the condition
                        // reads numeroEnregistrement <> -1. Example: a surname on row 0 gives 0,
                        // which is not -1, so the Then sequence runs; a surname absent from the
                        // table gives -1 and the "Enregistrement inexistant" box shows.
                        Condition = new global::System.Activities.InArgument<bool>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<bool>("numeroEnregistrement \u003c\u003e -1")),
                        Then = (global::System.Activities.Activity)this.Init(new global::System.Activities.Statements.Sequence()
                        {
                            Activities = {
                                (global::System.Activities.Activity)this.Init(new global::System.Activities.Statements.If()
                                {
                                    // VB string equality between the typed and stored first names.
                                    // Example: typing DUPONT then Jean against a row holding
                                    // DUPONT and Jean shows the "rv32" message; typing Paul
                                    // instead shows the "rv34" message.
                                    Condition = new global::System.Activities.InArgument<bool>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<bool>("prenomPersonne = prenomPersonneBDD")),
                                    Then = (global::System.Activities.Activity)this.Init(new global::UiPath.Core.Activities.MessageBox()
                                    {
                                        // As with "rv16", this resource text is parsed as a VB
                                        // expression at run time, so it may refer to the workflow
                                        // variables; a missing key leaves the expression text
                                        // null.
                                        Text = new global::System.Activities.InArgument<object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv32"))),
                                        AutoCloseAfter = new global::System.Activities.InArgument<global::System.TimeSpan>(new global::System.Activities.Expressions.Literal<global::System.TimeSpan>()
                                        {
                                            Value = ((global::System.TimeSpan)(global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(global::System.TimeSpan))).ConvertFromInvariantString("00:00:00")),
                                            DisplayName = "Literal<TimeSpan>",
                                        }),
                                        Buttons = null,
                                        Caption = null,
                                        TopMost = null,
                                        ChosenButton = null,
                                        DisplayName = "Affichage \u0027Enregistrement trouv\u00e9\u0027",
                                    }, "MessageBox_2"),
                                    Else = (global::System.Activities.Activity)this.Init(new global::UiPath.Core.Activities.MessageBox()
                                    {
                                        Text = new global::System.Activities.InArgument<object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv34"))),
                                        AutoCloseAfter = new global::System.Activities.InArgument<global::System.TimeSpan>(new global::System.Activities.Expressions.Literal<global::System.TimeSpan>()
                                        {
                                            Value = ((global::System.TimeSpan)(global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(global::System.TimeSpan))).ConvertFromInvariantString("00:00:00")),
                                            DisplayName = "Literal<TimeSpan>",
                                        }),
                                        Buttons = null,
                                        Caption = null,
                                        TopMost = null,
                                        ChosenButton = null,
                                        DisplayName = _rm.GetString("rv35"),
                                    }, "MessageBox_5"),
                                    DisplayName = "Contr\u00f4le du pr\u00e9nom",
                                }, "If_2"),
                            },
                            DisplayName = "Si le NOM est trouv\u00e9",
                        }, "Sequence_2"),
                        Else = (global::System.Activities.Activity)this.Init(new global::UiPath.Core.Activities.MessageBox()
                        {
                            // The inner escaped quotes make this a VB string literal, so the box
                            // shows the bare words; removing them would make VB read the text as
                            // identifiers and fail to resolve it.
                            Text = new global::System.Activities.InArgument<object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Enregistrement inexistant\"")),
                            AutoCloseAfter = new global::System.Activities.InArgument<global::System.TimeSpan>(new global::System.Activities.Expressions.Literal<global::System.TimeSpan>()
                            {
                                Value = ((global::System.TimeSpan)(global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(global::System.TimeSpan))).ConvertFromInvariantString("00:00:00")),
                                DisplayName = "Literal<TimeSpan>",
                            }),
                            Buttons = null,
                            Caption = null,
                            TopMost = null,
                            ChosenButton = null,
                            DisplayName = "Affichage \u0027Enregistrement inexistant\u0027",
                        }, "MessageBox_4"),
                        DisplayName = "Test si enregistrement trouv\u00e9",
                    }, "If_1"),
                },
                DisplayName = _rm.GetString("rv41"),
            }, "Sequence_1");
        }

        /// <summary>
        /// Entries added through InitFromConstructor live here and form the starting contents for
        /// each IdRefDictionary copy.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        private object InitFromConstructor(object node, string idRef)
        {
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Maps each activity or argument node of the current build to its id string, such as
        /// "ExecuteQuery_1"; it is replaced at the start of every GetImplementation call.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Registers a node under its id and returns the same object, so registration can wrap each
        /// node inline while the tree is built.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Dictionary.Add throws when the same node object is registered twice, so each node
            // must go through Init only once per build; duplicate id strings are allowed because
            // they are values, not keys.
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
