/*
 * Defines a workflow activity whose body is a tree of table, loop and message-box activities,
 * assembled on demand rather than in the constructor. The constructor registers the namespaces and
 * assemblies that the Visual Basic expression texts resolve against, points Implementation at
 * GetImplementation and attaches a compiled expression root. GetImplementation declares seven
 * variables on an outer sequence, builds tables, loops over them with row bodies that show message
 * boxes, filters, merges, exports a table to text, reads a semicolon-separated file back into a
 * table and ends with a closing message. Every node it builds passes through Init, which records
 * that node with an id string.
 */
using System;
using System.Activities;

namespace TaldeTix
{
    /// <summary>
    /// Browsable(true) and Category("TaldeTix") are standard component-model attributes that
    /// designers and property grids read to show the class and group it under that category name.
    /// Main derives from Activity and adds no arguments or execution override of its own, so all of
    /// its run-time behaviour comes from the tree returned by GetImplementation through the
    /// Implementation delegate. Several pieces of that tree, such as table layouts, three sequence
    /// titles and most message texts, are looked up through _rm, so their actual content lives in
    /// the resources rather than in this source.
    /// </summary>
    [System.ComponentModel.Browsable(true)]
    [System.ComponentModel.Category("TaldeTix")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Text expressions, table layouts and some sequence titles are read from the
        /// "TaldeTix.Main" resources embedded in this assembly. Renaming the resource base name or
        /// moving the class to another assembly breaks every GetString lookup.
        /// </summary>
        System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("TaldeTix.Main", typeof(Main).Assembly);

        /// <summary>
        /// The steps run in a fixed order: the id dictionary first, then the expression namespaces
        /// and assembly references, then the Implementation delegate, then the compiled expression
        /// root. None of the activity tree is built here; the constructor only prepares the
        /// settings that the tree depends on once the runtime asks for it. The dictionary must
        /// exist before anything calls InitFromConstructor, and the expression settings are
        /// attached to this instance so that every expression in the implementation tree sees the
        /// same imports and the same compiled root.
        /// </summary>
        public Main()
        {
            // Created first because InitFromConstructor calls Add on it, and Add on a null
            // dictionary would throw a NullReferenceException. GetImplementation later copies
            // whatever entries it holds into the fresh IdRefDictionary, so any node registered
            // here through InitFromConstructor also shows up in every tree built afterwards, ahead
            // of the nodes that Init adds. Keys are objects compared with their default equality,
            // and values are the id strings.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();

            // These names act as the imports for every Visual Basic text expression in the
            // implementation tree. For example the message text "Contenu CSV : " + VbCrLf +
            // contenuCSV relies on the Microsoft.VisualBasic import for VbCrLf, and the
            // DataTable-typed expressions need System.Data in scope. Removing an entry can make an
            // expression that uses a name from that namespace fail to resolve when the tree is
            // prepared, so any new expression that needs another namespace has to be matched by an
            // entry here.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>
            {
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
                "System.ComponentModel",
                "System.Runtime.Serialization",
                "System.Xml.Serialization",
                "System.Reflection",
                "System.Linq.Expressions",
                "UiPath.DataTableUtilities",
                "System.Numerics",
                "UiPath.Platform.ResourceHandling"
            });

            // Lists the assemblies searched when resolving the types named in the expression
            // texts, alongside the namespaces set above. Each entry is built from a simple
            // assembly name with no version, culture or key, so whichever loaded assembly matches
            // the name is the one used. Both framework-style names such as mscorlib and
            // System.Private.CoreLib are listed, which lets the same type names resolve whichever
            // of them supplies the core types. An expression that uses a type from an assembly not
            // listed here may fail to resolve.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>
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
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.SqlClient") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.CodeDom") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform") }
            });

            // Only the method group is stored here; the runtime calls GetImplementation itself
            // when it needs the child tree, so no activity is created during construction. Each
            // call builds a complete new tree and a new IdRefDictionary, which means two calls
            // yield two independent sets of nodes. Anything that expects the tree to exist right
            // after the constructor returns has to call Implementation or wait for the runtime to
            // do so.
            this.Implementation = GetImplementation;

            // Attaches a Namespace_sd0b0xfwg9.Main_Expressions instance, constructed with this
            // activity, as the compiled expression root for the implementation tree, so the
            // runtime can look up evaluators for the VisualBasicValue and VisualBasicReference
            // expressions there. Compiled expressions are matched by their expression text, so an
            // ExpressionText or resource-backed text in GetImplementation that changes without a
            // matching change in that root may no longer find its evaluator.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_sd0b0xfwg9.Main_Expressions(this));
        }

        /// <summary>
        /// Builds and returns the complete activity tree. It first resets IdRefDictionary, then
        /// declares the seven variables, then the four row bodies as ActivityAction&lt;DataRow&gt;
        /// objects, and finally the outer sequence that holds the variables and every step. Because
        /// C# evaluates the inner Init calls while building each outer object, nodes are recorded
        /// innermost first: the four row bodies before the outer sequence's contents, and the root
        /// under "Sequence_1" last of all. The variables are scoped on the outer sequence, so all
        /// nested activities and the row bodies reach them by name.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // A new dictionary is created on every build instead of reusing the last one, so
            // entries from an earlier tree never pile up alongside the new one. It starts as a
            // copy of ConstructorIdRefDictionary, so constructor-registered nodes are present
            // before Init adds anything. This line must run before the first Init call below,
            // since Init adds to this property and would otherwise hit a null reference or a
            // dictionary left from a previous build.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);

            // Variables
            System.Activities.Variable<System.Data.DataTable> dataTableBenelux = new System.Activities.Variable<System.Data.DataTable>
            {
                Name = "dataTableBenelux"
            };
            // Filled by BuildDataTable_1 from the layout stored under resource key rv15. It is
            // then read four times in order: by ForEachRow_1, whose body updates cumulCAFrance; by
            // FilterDataTable_2 as the source of dataTableFrance_V2; and by MergeDataTable_2 as
            // the first table merged into dataTableFranceBenelux. If it has no rows, ForEachRow_1
            // runs its body zero times, so cumulCAFrance stays at its default of 0.
            System.Activities.Variable<System.Data.DataTable> dataTableFrance = new System.Activities.Variable<System.Data.DataTable>
            {
                Name = "dataTableFrance"
            };
            // Starts at 0 from the Literal default when the outer sequence's scope begins, and is
            // written only by Assign_2 in activityAction1, which assigns the result of the Int32
            // expression read from resource key rv29 on each row of dataTableFrance. For example,
            // with three rows the assignment runs three times and the last result is what remains.
            // MessageBox_2, which runs after the loop, takes its text from rv33. As an Int32 it
            // cannot hold a total above 2,147,483,647.
            System.Activities.Variable<int> cumulCAFrance = new System.Activities.Variable<int>
            {
                Default = new System.Activities.Expressions.Literal<int>
                {
                    Value = 0,
                    DisplayName = "Literal<Int32>",
                    Result = null
                },
                Name = "cumulCAFrance"
            };
            // Receives its value only from the OutputDataTable argument of FilterDataTable_2; no
            // BuildDataTable step creates it first. It is declared here so it outlives that filter
            // and can be read by ForEachRow_2, which runs activityAction2 on each kept row. If the
            // filter keeps no rows, that loop does nothing.
            System.Activities.Variable<System.Data.DataTable> dataTableFrance_V2 = new System.Activities.Variable<System.Data.DataTable>
            {
                Name = "dataTableFrance_V2"
            };
            // Created by BuildDataTable_4 from the layout under resource key rv19, the same key
            // used for dataTableItalieEspagne. Phase 4 then merges dataTableFrance and then
            // dataTableBenelux into it, in that order, so rows from the first table come before
            // those of the second. Afterwards it is iterated by ForEachRow_4 and turned into text
            // by OutputDataTable_1. Because it is an InOut destination, the merges change this
            // table itself rather than producing a separate one.
            System.Activities.Variable<System.Data.DataTable> dataTableFranceBenelux = new System.Activities.Variable<System.Data.DataTable>
            {
                Name = "dataTableFranceBenelux"
            };
            // Holds two different texts in turn. OutputDataTable_1 writes the text form of
            // dataTableFranceBenelux here, and MessageBox_6 shows it; ReadTextFile_1 then
            // overwrites it with the content of ItalieEspagne.csv, which MessageBox_8 shows and
            // GenerateDataTable_1 parses. Moving the file read before MessageBox_6 would make that
            // box show the file content instead of the exported table.
            System.Activities.Variable<string> contenuCSV = new System.Activities.Variable<string>
            {
                Name = "contenuCSV"
            };
            // First set by BuildDataTable_5 from the rv19 layout, then replaced when
            // GenerateDataTable_1 writes its output to this variable, so the table built in phase
            // 1 is no longer what this variable refers to by the time ForEachRow_5 reads it. Its
            // columns therefore come from the header line of the parsed file and not from rv19,
            // and activityAction4 works on those rows.
            System.Activities.Variable<System.Data.DataTable> dataTableItalieEspagne = new System.Activities.Variable<System.Data.DataTable>
            {
                Name = "dataTableItalieEspagne"
            };

            // Activity action 1
            System.Activities.ActivityAction<System.Data.DataRow> activityAction1 = new System.Activities.ActivityAction<System.Data.DataRow>
            {
                Argument = new System.Activities.DelegateInArgument<System.Data.DataRow>
                {
                    Name = "secteur"
                },
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                {
                    DisplayName = "Corps",
                    Activities =
                    {
                        // MessageBox - Affichage du secteur et du CA
                        (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                        {
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                            {
                                Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                {
                                    Value = TimeSpan.Parse("00:00:00"),
                                    DisplayName = "Literal<TimeSpan>",
                                    Result = null
                                }
                            },
                            Buttons = null,
                            Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv25"))),
                            Caption = null,
                            TopMost = null,
                            ChosenButton = null,
                            DisplayName = "Affichage du secteur et du CA"
                        }, "MessageBox_1"),

                        // Assign - Cumul du CA
                        (System.Activities.Activity)Init(new System.Activities.Statements.Assign
                        {
                            To = new System.Activities.OutArgument<int>
                            {
                                Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>
                                {
                                    ExpressionText = "cumulCAFrance",
                                    DisplayName = "VisualBasicReference<Int32>",
                                    Result = null
                                }
                            },
                            Value = new System.Activities.InArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>(_rm.GetString("rv29"))),
                            DisplayName = "Cumul du CA"
                        }, "Assign_2")
                    }
                }, "Sequence_3")
            };

            // Activity action 2
            System.Activities.ActivityAction<System.Data.DataRow> activityAction2 = new System.Activities.ActivityAction<System.Data.DataRow>
            {
                Argument = new System.Activities.DelegateInArgument<System.Data.DataRow>
                {
                    Name = "secteur"
                },
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                {
                    DisplayName = "Corps",
                    Activities =
                    {
                        // MessageBox - Affichage du secteur et du CA
                        (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                        {
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                            {
                                Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                {
                                    Value = TimeSpan.Parse("00:00:00"),
                                    DisplayName = "Literal<TimeSpan>",
                                    Result = null
                                }
                            },
                            Buttons = null,
                            Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv43"))),
                            Caption = null,
                            TopMost = null,
                            ChosenButton = null,
                            DisplayName = "Affichage du secteur et du CA"
                        }, "MessageBox_3")
                    }
                }, "Sequence_6")
            };

            // Activity action 3
            System.Activities.ActivityAction<System.Data.DataRow> activityAction3 = new System.Activities.ActivityAction<System.Data.DataRow>
            {
                Argument = new System.Activities.DelegateInArgument<System.Data.DataRow>
                {
                    Name = "secteur"
                },
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                {
                    DisplayName = "Corps",
                    Activities =
                    {
                        // MessageBox - Affichage du secteur et du CA
                        (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                        {
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                            {
                                Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                {
                                    Value = TimeSpan.Parse("00:00:00"),
                                    DisplayName = "Literal<TimeSpan>",
                                    Result = null
                                }
                            },
                            Buttons = null,
                            Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv48"))),
                            Caption = null,
                            TopMost = null,
                            ChosenButton = null,
                            DisplayName = "Affichage du secteur et du CA"
                        }, "MessageBox_5")
                    }
                }, "Sequence_9")
            };

            // Activity action 4
            System.Activities.ActivityAction<System.Data.DataRow> activityAction4 = new System.Activities.ActivityAction<System.Data.DataRow>
            {
                Argument = new System.Activities.DelegateInArgument<System.Data.DataRow>
                {
                    Name = "secteur"
                },
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                {
                    DisplayName = "Corps",
                    Activities =
                    {
                        // MessageBox - Affichage du secteur et du CA
                        (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                        {
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                            {
                                Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                {
                                    Value = TimeSpan.Parse("00:00:00"),
                                    DisplayName = "Literal<TimeSpan>",
                                    Result = null
                                }
                            },
                            Buttons = null,
                            Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv65"))),
                            Caption = null,
                            TopMost = null,
                            ChosenButton = null,
                            DisplayName = "Affichage du secteur et du CA"
                        }, "MessageBox_7")
                    }
                }, "Sequence_12")
            };

            // Owns all seven variables, so every nested activity and each of the four row bodies
            // can refer to them by name. Its children run strictly in order: the table-building
            // phase, the loop over dataTableFrance with the message from rv33, the filter and its
            // loop, the merges and their loop, the text export with its check message, the file
            // read and parse with its loop, and the closing message. Each step relies on the
            // variables written by earlier steps; for example the merge phase expects
            // dataTableFranceBenelux to have been built in phase 1.
            System.Activities.Statements.Sequence mainSequence = new System.Activities.Statements.Sequence
            {
                DisplayName = "Main Sequence",
                Variables =
                {
                    dataTableBenelux,
                    dataTableFrance,
                    cumulCAFrance,
                    dataTableFrance_V2,
                    dataTableFranceBenelux,
                    contenuCSV,
                    dataTableItalieEspagne
                },
                Activities =
                {
                    // Sequence - Phase 1 - Construction des objets 'Data Table'
                    (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                    {
                        DisplayName = "Phase 1 - Construction des objets 'Data Table'",
                        Activities =
                        {
                            // BuildDataTable - Construction Data Table
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.BuildDataTable
                            {
                                TableInfo = _rm.GetString("rv15"),
                                DataTable = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                                {
                                    ExpressionText = "dataTableFrance",
                                    DisplayName = "VisualBasicReference<DataTable>",
                                    Result = null
                                },
                                DisplayName = "Construction Data Table"
                            }, "BuildDataTable_1"),

                            // BuildDataTable - Construction Data Table
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.BuildDataTable
                            {
                                TableInfo = _rm.GetString("rv18"),
                                DataTable = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                                {
                                    ExpressionText = "dataTableBenelux",
                                    DisplayName = "VisualBasicReference<DataTable>",
                                    Result = null
                                },
                                DisplayName = "Construction Data Table"
                            }, "BuildDataTable_2"),

                            // BuildDataTable - Construction Data Table
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.BuildDataTable
                            {
                                TableInfo = _rm.GetString("rv19"),
                                DataTable = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                                {
                                    ExpressionText = "dataTableFranceBenelux",
                                    DisplayName = "VisualBasicReference<DataTable>",
                                    Result = null
                                },
                                DisplayName = "Construction Data Table"
                            }, "BuildDataTable_4"),

                            // BuildDataTable - Construction Data Table
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.BuildDataTable
                            {
                                TableInfo = _rm.GetString("rv19"),
                                DataTable = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                                {
                                    ExpressionText = "dataTableItalieEspagne",
                                    DisplayName = "VisualBasicReference<DataTable>",
                                    Result = null
                                },
                                DisplayName = "Construction Data Table"
                            }, "BuildDataTable_5")
                        }
                    }, "Sequence_15"),

                    (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                    {
                        DisplayName = _rm.GetString("rv35"),
                        Activities =
                        {
                            // ForEachRow - Pour chaque enregistrement de la DataTable
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.ForEachRow
                            {
                                DataTable = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableFrance"),
                                ColumnCount = 9,
                                ColumnNames = null,
                                ColumnSelectionType = default(UiPath.DataTableUtilities.DataColumnSelectionType),
                                Values = null,
                                Condition = null,
                                MaxIterations = null,
                                CurrentIndex = null,
                                DisplayName = "Pour chaque enregistrement de la DataTable",
                                Body = activityAction1
                            }, "ForEachRow_1"),

                            // MessageBox - Affichage du CA
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                            {
                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                                {
                                    Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                    {
                                        Value = TimeSpan.Parse("00:00:00"),
                                        DisplayName = "Literal<TimeSpan>",
                                        Result = null
                                    }
                                },
                                Buttons = null,
                                Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv33"))),
                                Caption = null,
                                TopMost = null,
                                ChosenButton = null,
                                DisplayName = "Affichage du CA"
                            }, "MessageBox_2")
                        }
                    }, "Sequence_2"),

                    (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                    {
                        DisplayName = _rm.GetString("rv44"),
                        Activities =
                        {
                            // FilterDataTable - Sélection si CA < 250
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.FilterDataTable
                            {
                                Filters = new System.Collections.Generic.List<UiPath.Core.Activities.FilterOperationArgument>
                                {
                                    new UiPath.Core.Activities.FilterOperationArgument
                                    {
                                        // The filter tests the column at index 1, the second
                                        // column when counting from zero, against the operand 250
                                        // with a less-than operator, and the Keep row mode retains
                                        // the rows for which that test holds. For example, rows
                                        // with values 120, 250 and 300 in that column leave only
                                        // the 120 row in dataTableFrance_V2, since 250 is not less
                                        // than 250. With just one filter in the list, the And
                                        // combinator has no other condition to join.
                                        Column = new System.Activities.InArgument<int>
                                        {
                                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("1")
                                        },
                                        Operand = new System.Activities.InArgument<int>
                                        {
                                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("250")
                                        },
                                        Operator = UiPath.Core.Activities.FilterOperator.LT,
                                        BooleanOperator = UiPath.Core.Activities.BooleanOperator.And
                                    }
                                },
                                DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableFrance")),
                                FilterRowsMode = new System.Activities.InArgument<UiPath.Core.Activities.SelectMode>
                                {
                                    Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.SelectMode>
                                    {
                                        Value = UiPath.Core.Activities.SelectMode.Keep,
                                        DisplayName = "Literal<SelectMode>",
                                        Result = null
                                    }
                                },
                                SelectColumnsMode = new System.Activities.InArgument<UiPath.Core.Activities.SelectMode>
                                {
                                    Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.SelectMode>
                                    {
                                        Value = UiPath.Core.Activities.SelectMode.Remove,
                                        DisplayName = "Literal<SelectMode>",
                                        Result = null
                                    }
                                },
                                SelectColumns = new System.Collections.Generic.List<System.Activities.InArgument>
                                {
                                    null
                                },
                                OutputDataTable = new System.Activities.OutArgument<System.Data.DataTable>
                                {
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                                    {
                                        ExpressionText = "dataTableFrance_V2",
                                        DisplayName = "VisualBasicReference<DataTable>",
                                        Result = null
                                    }
                                },
                                DisplayName = "Sélection si CA < 250"
                            }, "FilterDataTable_2"),

                            // ForEachRow - Pour chaque enregistrement de la DataTable
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.ForEachRow
                            {
                                DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableFrance_V2")),
                                ColumnCount = 9,
                                ColumnNames = null,
                                ColumnSelectionType = default(UiPath.DataTableUtilities.DataColumnSelectionType),
                                Values = null,
                                Condition = null,
                                MaxIterations = null,
                                CurrentIndex = null,
                                DisplayName = "Pour chaque enregistrement de la DataTable",
                                Body = activityAction2
                            }, "ForEachRow_2")
                        }
                    }, "Sequence_5"),

                    // Sequence - Phase 4 - Fusion Data Tables
                    (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                    {
                        DisplayName = "Phase 4 - Fusion Data Tables",
                        Activities =
                        {
                            // MergeDataTable - Fusion Data Table
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.MergeDataTable
                            {
                                Destination = new System.Activities.InOutArgument<System.Data.DataTable>
                                {
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                                    {
                                        ExpressionText = "dataTableFranceBenelux",
                                        DisplayName = "VisualBasicReference<DataTable>",
                                        Result = null
                                    }
                                },
                                Source = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableFrance")),
                                MissingSchemaAction = System.Data.MissingSchemaAction.Add,
                                DisplayName = "Fusion Data Table"
                            }, "MergeDataTable_2"),

                            // MergeDataTable - Fusion Data Table
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.MergeDataTable
                            {
                                Destination = new System.Activities.InOutArgument<System.Data.DataTable>
                                {
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                                    {
                                        ExpressionText = "dataTableFranceBenelux",
                                        DisplayName = "VisualBasicReference<DataTable>",
                                        Result = null
                                    }
                                },
                                Source = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableBenelux")),
                                MissingSchemaAction = System.Data.MissingSchemaAction.Add,
                                DisplayName = "Fusion Data Table"
                            }, "MergeDataTable_3"),

                            // ForEachRow - Pour chaque enregistrement de la DataTable
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.ForEachRow
                            {
                                DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableFranceBenelux")),
                                ColumnCount = 9,
                                ColumnNames = null,
                                ColumnSelectionType = default(UiPath.DataTableUtilities.DataColumnSelectionType),
                                Values = null,
                                Condition = null,
                                MaxIterations = null,
                                CurrentIndex = null,
                                DisplayName = "Pour chaque enregistrement de la DataTable",
                                Body = activityAction3
                            }, "ForEachRow_4")
                        }
                    }, "Sequence_7"),

                    // Sequence - Phase 5 - Export de Data Table au format CSV
                    (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                    {
                        DisplayName = "Phase 5 - Export de Data Table au format CSV",
                        Activities =
                        {
                            // OutputDataTable - Export CSV
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.OutputDataTable
                            {
                                Text = new System.Activities.OutArgument<string>
                                {
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>
                                    {
                                        ExpressionText = "contenuCSV",
                                        DisplayName = "VisualBasicReference<String>",
                                        Result = null
                                    }
                                },
                                DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableFranceBenelux")),
                                DisplayName = "Export CSV"
                            }, "OutputDataTable_1"),

                            // MessageBox - Affichage de contrôle
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                            {
                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                                {
                                    Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                    {
                                        Value = TimeSpan.Parse("00:00:00"),
                                        DisplayName = "Literal<TimeSpan>",
                                        Result = null
                                    }
                                },
                                Buttons = null,
                                Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Contenu CSV : \" + VbCrLf + contenuCSV")),
                                Caption = null,
                                TopMost = null,
                                ChosenButton = null,
                                DisplayName = "Affichage de contrôle"
                            }, "MessageBox_6")
                        }
                    }, "Sequence_10"),

                    (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                    {
                        DisplayName = _rm.GetString("rv66"),
                        Activities =
                        {
                            // ReadTextFile - Lecture du fichier CSV
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.ReadTextFile
                            {
                                FileName = new System.Activities.InArgument<string>
                                {
                                    Expression = new System.Activities.Expressions.Literal<string>
                                    {
                                        Value = "ItalieEspagne.csv",
                                        DisplayName = "Literal<String>",
                                        Result = null
                                    }
                                },
                                File = null,
                                Content = new System.Activities.OutArgument<string>
                                {
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>
                                    {
                                        ExpressionText = "contenuCSV",
                                        DisplayName = "VisualBasicReference<String>",
                                        Result = null
                                    }
                                },
                                Encoding = null,
                                ContinueOnError = new System.Activities.InArgument<bool>
                                {
                                    Expression = new System.Activities.Expressions.Literal<bool>
                                    {
                                        Value = false,
                                        DisplayName = "Literal<Boolean>",
                                        Result = null
                                    }
                                },
                                Result = null,
                                DisplayName = "Lecture du fichier CSV"
                            }, "ReadTextFile_1"),

                            // MessageBox - Affichage de contrôle du fichier CSV
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                            {
                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                                {
                                    Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                    {
                                        Value = TimeSpan.Parse("00:00:00"),
                                        DisplayName = "Literal<TimeSpan>",
                                        Result = null
                                    }
                                },
                                Buttons = null,
                                Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Italie & Espagne : \" + VbCrLf + contenuCSV")),
                                Caption = null,
                                TopMost = null,
                                ChosenButton = null,
                                DisplayName = "Affichage de contrôle du fichier CSV"
                            }, "MessageBox_8"),

                            // GenerateDataTable - Intégration texte dans Data Table
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.GenerateDataTable
                            {
                                DataTable = new System.Activities.OutArgument<System.Data.DataTable>
                                {
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                                    {
                                        ExpressionText = "dataTableItalieEspagne",
                                        DisplayName = "VisualBasicReference<DataTable>",
                                        Result = null
                                    }
                                },
                                AutoDetectTypes = true,
                                UseColumnHeader = true,
                                ColumnSeparators = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>
                                {
                                    Value = ";",
                                    DisplayName = "Literal<String>",
                                    Result = null
                                }),
                                CSVParsing = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>
                                {
                                    Value = true,
                                    DisplayName = "Literal<Boolean>",
                                    Result = null
                                }),
                                Input = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("contenuCSV")),
                                NewLineSeparator = null,
                                PreserveStrings = false,
                                UseRowHeader = false,
                                ColumnSizes = null,
                                PreserveNewLines = false,
                                Positions = null,
                                ContinueOnError = null,
                                DisplayName = "Intégration texte dans Data Table"
                            }, "GenerateDataTable_1"),

                            // ForEachRow - Pour chaque enregistrement de la DataTable
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.ForEachRow
                            {
                                DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableItalieEspagne")),
                                ColumnCount = 9,
                                ColumnNames = null,
                                ColumnSelectionType = default(UiPath.DataTableUtilities.DataColumnSelectionType),
                                Values = null,
                                Condition = null,
                                MaxIterations = null,
                                CurrentIndex = null,
                                DisplayName = "Pour chaque enregistrement de la DataTable",
                                Body = activityAction4
                            }, "ForEachRow_5")
                        }
                    }, "Sequence_11"),

                    // MessageBox - Fin de traitement
                    (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                    {
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                        {
                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                            {
                                Value = TimeSpan.Parse("00:00:00"),
                                DisplayName = "Literal<TimeSpan>",
                                Result = null
                            }
                        },
                        Buttons = null,
                        Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Fin de traitement\"")),
                        Caption = null,
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = "Message de fin de traitement"
                    }, "MessageBox_4"),
                }
            };

            // Done
            return (System.Activities.Activity)Init(mainSequence, "Sequence_1");
        }

        // Constructor cache
        System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Adds the pair to ConstructorIdRefDictionary and returns the same node, so a call can
        /// wrap an object expression inline and the caller casts the result back to its own type.
        /// Because it uses Dictionary.Add, passing a node that is already registered throws an
        /// ArgumentException, and a null node throws an ArgumentNullException. Entries recorded
        /// here are copied into each new IdRefDictionary by GetImplementation.
        /// </summary>
        object InitFromConstructor(object node, string idRef)
        {
            // Requires the dictionary created at the top of the constructor; any call made before
            // that line runs would hit a null reference.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // Returning the argument unchanged, as object, is what lets the call sit inside an
            // object or collection initializer.
            return node;
        }

        // Cache
        System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Used around every activity built in GetImplementation: it adds the node with its id
        /// string to IdRefDictionary and returns the same node, which the caller casts to Activity.
        /// Keys are the node objects, and every call passes an object created just before, so keys
        /// do not collide; the id strings only need to differ if something relies on them being
        /// unique, and in this tree each one is distinct, for example "MessageBox_1" through
        /// "MessageBox_8". Registering the same node twice would throw an ArgumentException from
        /// Add.
        /// </summary>
        object Init(object node, string idRef)
        {
            // Depends on GetImplementation having created IdRefDictionary before the first call;
            // when called during a build, the entry goes into the dictionary of that build only.
            this.IdRefDictionary.Add(node, idRef);
            // Hands back the same instance so that the recorded key and the node placed in the
            // tree are one and the same object.
            return node;
        }
    }
}
