/*
 * Builds a workflow activity that reads the comma-delimited file entree.csv, with a header row,
 * into a DataTable and shows a message. It then keeps only the rows whose fourth column equals
 * "F", together with the first, second and fourth columns. The result is written to sortie.csv
 * with semicolons, headers and quoting, and a closing message is shown. The constructor sets the
 * expression imports, the assembly references and the compiled expression root, then hands
 * GetImplementation to the runtime as the factory for the activity tree. GetImplementation builds
 * one Sequence whose two DataTable variables carry data from the read step through the filter to
 * the write step, and every node passes through Init, which records it in IdRefDictionary.
 */
using System;
using UiPath.Core;
using UiPath.Core.Activities;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Net.Mail;
using System.Windows.Markup;
using System.Xml;
using System.Xml.Serialization;
using UiPath.Core;
using UiPath.Core.Activities;
using System.Data;
using System.Activities.Statements;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.Activities;
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.Data;
using System.Linq.Expressions;

namespace FenmeVio
{
    /// <summary>
    /// Browsable(true) and the category let a designer list this activity under the "FenmeVio"
    /// group; the work it does comes from the tree built in GetImplementation.
    /// </summary>
    [BrowsableAttribute(true)]
    [CategoryAttribute("FenmeVio")]
    public class Main : Activity
    {
        /// <summary>
        /// Message texts and several display names come from the embedded "FenmeVio.Main" resources
        /// by key. A missing key returns null from GetString.
        /// </summary>
        private readonly System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("FenmeVio.Main", typeof(Main).Assembly);
        
        /// <summary>
        /// Builds no activities itself; it prepares the expression settings and the dictionary that
        /// GetImplementation needs, then installs the delegate that builds the tree.
        /// </summary>
        public Main()
        {
            // This must be set before the runtime calls GetImplementation, because that method
            // copies it, and a null source would make the Dictionary copy constructor throw
            // ArgumentNullException.
            this.ConstructorIdRefDictionary = new Dictionary<Object, String>();
            // Imports for the Visual Basic expression texts in the implementation, such as
            // "dataTableEntreeCSV.Columns(3).ToString"; a type used unqualified in such a text has
            // to sit in one of these namespaces.
            TextExpression.SetNamespacesForImplementation(this, new System.String[] { "GlobalConstantsNamespace", "GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "System.Xml.Serialization", "UiPath.Core", "UiPath.Core.Activities", "UiPath.Database", "System.Linq.Expressions", "System.Runtime.Serialization" });
            // Assemblies the expression namespaces resolve against, so the types named in the
            // expressions can be found when they are evaluated.
            TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] { new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") } });
            // Assigns the method group, not its result, so each time the runtime invokes the
            // delegate it gets new Variable and activity objects and a new IdRefDictionary.
            this.Implementation = GetImplementation;
            // Registers the Main_Expressions object from Namespace_m6vw9l03qw as the compiled
            // expression root for this activity's implementation, which the workflow runtime
            // consults when evaluating the expressions in the tree built below.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation((Activity)this, new Namespace_m6vw9l03qw.Main_Expressions((Activity)this));
        }
        
        /// <summary>
        /// Builds the five steps in their run order: read the CSV, show a message, filter, write
        /// the CSV, show a final message. Every node goes through Init with a fixed identifier such
        /// as "ReadCsvFile_1", and Init is keyed on the node object.
        /// </summary>
        private Activity GetImplementation()
        {
            // Starts from a copy of the constructor entries, so nodes registered during
            // construction keep their identifiers and this call's own entries never flow back into
            // ConstructorIdRefDictionary.
            this.IdRefDictionary = new Dictionary<Object, String>(this.ConstructorIdRefDictionary);
            // Holds the table read from entree.csv; the read step writes it and the filter step
            // reads it, both through the text "dataTableEntreeCSV", so renaming the variable means
            // changing those strings too.
            Variable<DataTable> dataTableEntreeCSV = new Variable<DataTable>
            {
                Name = "dataTableEntreeCSV"
            };
            // Receives the filtered table, which the write step then reads; it is bound by name in
            // the same way and stays unset until the filter step has run.
            Variable<DataTable> dataTableSortieCSV = new Variable<DataTable>
            {
                Name = "dataTableSortieCSV"
            };
            // Single filter condition: the column is named by the header of the input table's
            // fourth column (index 3), and a row matches when its value there equals the string
            // "F". With headers A, B, C, D, rows whose D value is F match. An input with fewer
            // than four columns makes Columns(3) throw IndexOutOfRangeException when the
            // expression runs, and with only one condition the And operator joins nothing.
            UiPath.Core.Activities.FilterOperationArgument filterOperationArgument_1 = new UiPath.Core.Activities.FilterOperationArgument
            {
                Column = new InArgument<String>((Activity<String>)new VisualBasicValue<String>("dataTableEntreeCSV.Columns(3).ToString")),
                Operand = new InArgument<String>((Activity<String>)new VisualBasicValue<String>("\"F\"")),
                Operator = UiPath.Core.Activities.FilterOperator.EQ,
                BooleanOperator = UiPath.Core.Activities.BooleanOperator.And
            };
            // The Sequence owns both variables, so every child can see them. The children run in
            // the listed order, which matters because the filter consumes what the read produced
            // and the write consumes what the filter produced.
            return (Sequence)this.Init(new Sequence
            {
                Variables = 
                {
                    dataTableEntreeCSV,
                    dataTableSortieCSV
                },
                Activities = 
                {
                    (UiPath.CSV.Activities.ReadCsvFile)this.Init(new UiPath.CSV.Activities.ReadCsvFile
                    {
                        FilePath = new InArgument<String>
                        {
                            Expression = (Activity<String>)new Literal<String>
                            {
                                // A relative path with no folder part, so which file is read
                                // depends on the base directory of the run.
                                Value = "entree.csv",
                                DisplayName = "Literal<String>"
                            }
                        },
                        PathResource = null,
                        DataTable = new OutArgument<DataTable>
                        {
                            Expression = (Activity<Location<DataTable>>)new VisualBasicReference<DataTable>
                            {
                                // Out binding: the read result is stored in the variable whose
                                // name matches this text. With IncludeColumnNames true below, the
                                // file's first line becomes the column names, so index 3 in the
                                // filter refers to the fourth header.
                                ExpressionText = "dataTableEntreeCSV",
                                DisplayName = "VisualBasicReference<DataTable>"
                            }
                        },
                        Delimitator = UiPath.CSV.DelimitatorOptions.Comma,
                        DelimitatorForViewModel = UiPath.CSV.Activities.DelimiterOptions.Comma,
                        IncludeColumnNames = true,
                        Encoding = null,
                        IgnoreQuotes = null,
                        DisplayName = "Lecture du fichier CSV 'entree.csv'"
                    }, "ReadCsvFile_1"),
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox
                    {
                        Text = new InArgument<System.Object>((Activity<System.Object>)new VisualBasicValue<System.Object>(this._rm.GetString("rv8"))),
                        AutoCloseAfter = new InArgument<System.TimeSpan>
                        {
                            Expression = (Activity<System.TimeSpan>)new Literal<System.TimeSpan>
                            {
                                // Parses "00:00:00" with the invariant-culture converter, giving a
                                // zero TimeSpan for AutoCloseAfter regardless of the machine's
                                // regional settings.
                                Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"),
                                DisplayName = "Literal<TimeSpan>"
                            }
                        },
                        Buttons = null,
                        Caption = null,
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = this._rm.GetString("rv10")
                    }, "MessageBox_1"),
                    (UiPath.Core.Activities.FilterDataTable)this.Init(new UiPath.Core.Activities.FilterDataTable
                    {
                        DataTable = new InArgument<System.Data.DataTable>((Activity<System.Data.DataTable>)new VisualBasicValue<System.Data.DataTable>("dataTableEntreeCSV")),
                        FilterRowsMode = new InArgument<UiPath.Core.Activities.SelectMode>
                        {
                            Expression = (Activity<UiPath.Core.Activities.SelectMode>)new Literal<UiPath.Core.Activities.SelectMode>
                            {
                                // Keep on rows: rows that satisfy the filter stay and the rest are
                                // dropped from the output.
                                Value = UiPath.Core.Activities.SelectMode.Keep,
                                DisplayName = "Literal<SelectMode>"
                            }
                        },
                        SelectColumnsMode = new InArgument<UiPath.Core.Activities.SelectMode>
                        {
                            Expression = (Activity<UiPath.Core.Activities.SelectMode>)new Literal<UiPath.Core.Activities.SelectMode>
                            {
                                // Keep on columns: only the indices listed in SelectColumns reach
                                // the output, so an input with columns A, B, C, D, E yields a
                                // three-column table holding A, B and D.
                                Value = UiPath.Core.Activities.SelectMode.Keep,
                                DisplayName = "Literal<SelectMode>"
                            }
                        },
                        SelectColumns = new List<InArgument>
                        {
                            new InArgument<System.Int32>((Activity<System.Int32>)new VisualBasicValue<System.Int32>("0")),
                            new InArgument<System.Int32>((Activity<System.Int32>)new VisualBasicValue<System.Int32>("1")),
                            new InArgument<System.Int32>((Activity<System.Int32>)new VisualBasicValue<System.Int32>("3"))
                        },
                        OutputDataTable = new OutArgument<DataTable>
                        {
                            Expression = (Activity<Location<DataTable>>)new VisualBasicReference<DataTable>
                            {
                                // The filtered table lands in this variable, which the write step
                                // reads by the same name.
                                ExpressionText = "dataTableSortieCSV",
                                DisplayName = "VisualBasicReference<DataTable>"
                            }
                        },
                        Filters = new List<UiPath.Core.Activities.FilterOperationArgument>
                        {
                            filterOperationArgument_1
                        },
                        DisplayName = this._rm.GetString("rv18")
                    }, "FilterDataTable_1"),
                    (UiPath.CSV.Activities.WriteCsvFile)this.Init(new UiPath.CSV.Activities.WriteCsvFile
                    {
                        FilePath = new InArgument<String>
                        {
                            Expression = (Activity<String>)new Literal<String>
                            {
                                // Also a relative path. The write uses a semicolon while the read
                                // uses a comma, so sortie.csv does not share the input's
                                // delimiter; AddHeaders writes the column names as the first line
                                // and ShouldQuote quotes the values.
                                Value = "sortie.csv",
                                DisplayName = "Literal<String>"
                            }
                        },
                        DataTable = new InArgument<System.Data.DataTable>((Activity<System.Data.DataTable>)new VisualBasicValue<System.Data.DataTable>("dataTableSortieCSV")),
                        AddHeaders = true,
                        ShouldQuote = true,
                        Encoding = null,
                        Delimitator = UiPath.CSV.DelimitatorOptions.Semicolon,
                        DisplayName = "Ecriture du fichier CSV 'sortie.csv'"
                    }, "WriteCsvFile_1"),
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox
                    {
                        Text = new InArgument<System.Object>((Activity<System.Object>)new VisualBasicValue<System.Object>(this._rm.GetString("rv21"))),
                        AutoCloseAfter = new InArgument<System.TimeSpan>
                        {
                            Expression = (Activity<System.TimeSpan>)new Literal<System.TimeSpan>
                            {
                                // Same zero TimeSpan as the first message, parsed the same
                                // culture-independent way.
                                Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"),
                                DisplayName = "Literal<TimeSpan>"
                            }
                        },
                        Buttons = null,
                        Caption = null,
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = "Affichage d'un message de fin de traitement"
                    }, "MessageBox_8")
                },
                DisplayName = this._rm.GetString("rv23")
            }, "Sequence_1");
        }

        /// <summary>
        /// Holds the node-to-identifier entries recorded during construction by
        /// InitFromConstructor; each GetImplementation call copies it, so its contents must be
        /// complete before the first call.
        /// </summary>
        internal Dictionary<Object, String> ConstructorIdRefDictionary
        {
            get;
            set;
        }
        
        /// <summary>
        /// Records a node created during construction and returns that same node, so the call can
        /// wrap the node where it is built. Dictionary.Add throws ArgumentException if the node
        /// object is already present.
        /// </summary>
        private Object InitFromConstructor(Object node, String idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Node-to-identifier map for the current tree, replaced by a new copy on every
        /// GetImplementation call.
        /// </summary>
        internal Dictionary<Object, String> IdRefDictionary
        {
            get;
            set;
        }
        
        /// <summary>
        /// Tags a node with its identifier and returns it unchanged, which is why each call site
        /// casts the result back to the node's type. Registering the same node object twice throws
        /// ArgumentException, while two different nodes may share an identifier string.
        /// </summary>
        private Object Init(Object node, String idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
