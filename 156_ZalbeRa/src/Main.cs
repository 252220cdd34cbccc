/*
 * Defines a workflow activity that refreshes the COUREUR sheet of the MELLETIA.xlsx workbook from
 * a semicolon-separated COUREUR.csv file and then shows a closing message. The constructor
 * registers the namespaces and assemblies that expression texts may use, attaches a compiled
 * expression root and points Implementation at GetImplementation. GetImplementation builds the
 * activity tree in layers: an outer Sequence holds an Excel process scope, whose action opens the
 * workbook, and the workbook's own action clears the sheet, reads the CSV into it and shows the
 * message. Each Sequence and step activity passes through Init, which records it under a fixed
 * identifier in IdRefDictionary, rebuilt from ConstructorIdRefDictionary on every build.
 */
using System;
using System.ComponentModel;
using System.Activities;
using System.Collections.Generic;
using System.Reflection;
using System.Activities.Statements;
using System.Data;
using UiPath.CSV;
using UiPath.CSV.Activities;
using Microsoft.VisualBasic.Activities;
using UiPath.Core.Activities;
using UiPath.Excel.Activities.Business;
using UiPath.Excel;
using System.Diagnostics;
using UiPath.Core;
using UiPath.Excel.Activities;
using System.Activities.Expressions;

namespace ZalbeRa
{
    /// <summary>
    /// Listed in the designer under the ZalbeRa category; the class declares no InArgument or
    /// OutArgument properties, so a caller passes nothing in and gets nothing back.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("ZalbeRa")]
    public class Main : System.Activities.Activity
    {
        
        /// <summary>
        /// Resources are looked up by the base name ZalbeRa.Main in this assembly; changing the
        /// namespace or class name without moving the resource file breaks both GetString calls.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("ZalbeRa.Main", typeof(Main).Assembly);
        
        /// <summary>
        /// Prepares what the runtime needs before any tree exists; the tree itself is not created
        /// here but later, through the Implementation delegate.
        /// </summary>
        public Main()
        {
            // Must be assigned before any InitFromConstructor call and before GetImplementation
            // runs, because GetImplementation copies it; left empty, each build starts with no
            // recorded identifiers.
            this.ConstructorIdRefDictionary = new Dictionary<object, string>();
            // These imports are what the Visual Basic expression texts in the tree, such as
            // Excel.Sheet("COUREUR"), are resolved against; removing a namespace that a text
            // relies on leaves that expression unresolvable.
            TextExpression.SetNamespacesForImplementation(this, new List<string>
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
                "System.ComponentModel",
                "System.Runtime.Serialization",
                "System.Xml.Serialization",
                "UiPath.CSV",
                "UiPath.CSV.Activities",
                "System.Collections.ObjectModel",
                "System.Activities.DynamicUpdate",
                "UiPath.Excel",
                "UiPath.Excel.Activities.Business",
                "UiPath.Shared.Activities",
                "System.Reflection",
                "System.Runtime.InteropServices",
                "Microsoft.VisualBasic.CompilerServices",
                "GlobalVariablesNamespace",
                "GlobalConstantsNamespace",
                "System.Linq.Expressions"
            });
            // Assemblies made available to expression resolution, named by simple name only, so
            // the names carry no version, culture or public key.
            TextExpression.SetReferencesForImplementation(this, new List<AssemblyReference>
            {
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("Microsoft.Bcl.AsyncInterfaces")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("Microsoft.VisualBasic")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("mscorlib")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("PresentationCore")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("PresentationFramework")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Activities")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Collections")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ComponentModel")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ComponentModel.Composition")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ComponentModel.Primitives")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ComponentModel.TypeConverter")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Core")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Data")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Data.Common")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Data.DataSetExtensions")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Drawing")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Linq")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Memory")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ObjectModel")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Private.CoreLib")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Reflection.Metadata")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Runtime.Serialization")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ServiceModel")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ValueTuple")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Xaml")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Xml")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Xml.Linq")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.Excel")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.Excel.Activities")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.Excel.Activities.Design")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.Studio.Constants")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.System.Activities")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.System.Activities.Design")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.Workflow")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("WindowsBase")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Console")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Security.Permissions")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Configuration.ConfigurationManager")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Private.Uri")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Private.ServiceModel")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Private.DataContractSerialization")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Runtime.Serialization.Formatters")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Runtime.Serialization.Primitives")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Linq.Expressions")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Data.SqlClient")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ComponentModel.EventBasedAsync")
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Private.Xml")
                }
            });
            // Assigning a Func instead of an Activity defers construction: the runtime calls
            // GetImplementation when it needs the tree, and each call creates fresh node
            // instances.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Registers the compiled expression root so the Visual Basic texts in the tree are
            // evaluated through precompiled code; editing a text in GetImplementation without
            // regenerating that root can leave the text without a compiled counterpart.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_edd7oku98t.Main_Expressions(this));
        }
        
        /// <summary>
        /// Builds from the inside out because each outer activity takes an already-built action as
        /// its Body: first the workbook action Body, then the process action body, then the root
        /// Sequence that is returned.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Starting from a copy of the constructor's identifiers keeps entries from an earlier
            // build from piling up here and leaves the constructor's dictionary untouched.
            this.IdRefDictionary = new Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Scoped to the root Sequence, so its lifetime covers the whole tree; it starts as
            // null.
            Variable<string> critereDeTri = new Variable<string> {Name = "critereDeTri", Modifiers = VariableModifiers.None};
            // The process scope passes its IExcelProcess to this action through
            // ExcelProcessScopeTag; none of the inner expression texts names that argument.
            ActivityAction<IExcelProcess> body = new ActivityAction<IExcelProcess>();
            DelegateInArgument<IExcelProcess> ExcelProcessScopeTag = new DelegateInArgument<IExcelProcess> {Name = "ExcelProcessScopeTag"};
            body.Argument = ExcelProcessScopeTag;
            body.DisplayName = "ActivityAction`1";
            // The workbook card passes its open workbook to this action, and the argument's Name,
            // Excel, is the identifier the Visual Basic texts use, so renaming it breaks
            // Excel.Sheet("COUREUR") in both the clear and the read step.
            ActivityAction<IWorkbookQuickHandle> Body = new ActivityAction<IWorkbookQuickHandle>();
            DelegateInArgument<IWorkbookQuickHandle> Excel = new DelegateInArgument<IWorkbookQuickHandle> {Name = "Excel"};
            Body.Argument = Excel;
            Body.DisplayName = "ActivityAction`1";
            // Order matters: the sheet is cleared first so rows from a longer earlier import do
            // not survive, for example 120 old rows followed by an 80-row CSV would otherwise
            // leave old rows 81 to 120 under the new data. The CSV is then split on semicolons, so
            // a line a;b;c becomes three columns, and with IncludeColumnNames false its first line
            // counts as data, not headers. The resulting DataTable is written through the sheet's
            // DataTableOutValue reference, and the message from resource rv17 appears only after
            // that write finishes.
            Body.Handler = (Sequence)this.Init(new Sequence
            {
                Activities = 
                {
                    (ClearRangeX)this.Init(new ClearRangeX
                    {
                        TargetRange = new InArgument<IReadWriteRangeRef>(new VisualBasicValue<IReadWriteRangeRef>("Excel.Sheet(\"COUREUR\")")),
                        HasHeaders = true,
                        DisplayName = "Effacement contenu feuille 'COUREUR'"
                    }, "ClearRangeX_1"),
                    (ReadCsvFile)this.Init(new ReadCsvFile
                    {
                        FilePath = new InArgument<string>
                        {
                            Expression = new Literal<string> {Value = "COUREUR.csv", DisplayName = "Literal<String>"},
                            EvaluationOrder = -1
                        },
                        DataTable = new OutArgument<DataTable>
                        {
                            Expression = new VisualBasicReference<DataTable>
                            {
                                ExpressionText = "Excel.Sheet(\"COUREUR\").DataTableOutValue",
                                DisplayName = "VisualBasicReference<DataTable>"
                            },
                            EvaluationOrder = -1
                        },
                        Delimitator = DelimitatorOptions.Semicolon,
                        IncludeColumnNames = false,
                        Encoding = null,
                        IgnoreQuotes = null,
                        DisplayName = "Lecture fichier CSV"
                    }, "ReadCsvFile_1"),
                    (MessageBox)this.Init(new MessageBox
                    {
                        Text = new InArgument<object>(new VisualBasicValue<object>(_rm.GetString("rv17"))),
                        AutoCloseAfter = new InArgument<TimeSpan>
                        {
                            Expression = new Literal<TimeSpan> {Value = TimeSpan.Zero, DisplayName = "Literal<TimeSpan>"},
                            EvaluationOrder = -1
                        },
                        Buttons = null,
                        Caption = null,
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = "Message de fin de traiement"
                    }, "MessageBox_7")
                },
                DisplayName = "Faire"
            }, "Sequence_2");
            // Opens MELLETIA.xlsx as an existing, editable and visible workbook with AutoSave on,
            // so the changes made by Body are saved by the card and no separate save step is
            // needed; the path is relative, so it depends on the directory the workflow runs from.
            body.Handler = (Sequence)this.Init(new Sequence
            {
                Activities = 
                {
                    (ExcelApplicationCard)this.Init(new ExcelApplicationCard
                    {
                        WorkbookPath = new InArgument<string>
                        {
                            Expression = new Literal<string> {Value = "MELLETIA.xlsx", DisplayName = "Literal<String>"},
                            EvaluationOrder = -1
                        },
                        Password = null,
                        EditPassword = null,
                        Visible = true,
                        CreateNewFile = false,
                        AutoSave = true,
                        ReadOnly = false,
                        TemplatePath = null,
                        UseTemplate = false,
                        ReadFormatting = new System.Nullable<ReadFormattingOptions>(),
                        Body = Body,
                        DisplayName = "Processus Excel"
                    }, "ExcelApplicationCard_1")
                },
                DisplayName = "Faire"
            }, "Sequence_18");
            // Root of the tree: each optional setting of the process scope is left as an empty
            // nullable, so the scope applies its own default for each, and the Sequence's display
            // name is looked up through _rm from resource rv23 on every build.
            return (Sequence)this.Init(new Sequence
            {
                Variables = 
                {
                    critereDeTri
                },
                Activities = 
                {
                    (ExcelProcessScopeX)this.Init(new ExcelProcessScopeX
                    {
                        Body = body,
                        DisplayName = "Excel Process Scope",
                        ProcessMode = new System.Nullable<ExcelProcessMode>(),
                        LaunchMethod = new System.Nullable<ExcelStartMethod>(),
                        LaunchTimeout = new System.Nullable<int>(),
                        FileConflictResolution = new System.Nullable<ExcelFileConflictResolution>(),
                        ExistingProcessAction = new System.Nullable<ExistingExcelProcessAction>(),
                        DisplayAlerts = new System.Nullable<bool>(),
                        ShowExcelWindow = new System.Nullable<bool>(),
                        MacroSettings = new System.Nullable<MacroSetting>()
                    }, "ExcelProcessScopeX_1")
                },
                DisplayName = _rm.GetString("rv23")
            }, "Sequence_1");
        }
        
        /// <summary>
        /// Filled only through InitFromConstructor, then copied rather than shared into
        /// IdRefDictionary by each GetImplementation call.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        
        /// <summary>
        /// Records a node created during construction and returns that same object, so a call can
        /// wrap an object initializer inline.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node object is recorded twice,
            // so each node may pass through here only once.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        
        /// <summary>
        /// Maps each Sequence and step activity of the most recent build to its identifier, such as
        /// "ReadCsvFile_1"; the whole dictionary is replaced at the start of every
        /// GetImplementation call.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary { get; set; }
        
        /// <summary>
        /// Works like InitFromConstructor but for build-time nodes; because it returns object,
        /// every call site casts the result back to the node's own type.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Throws if IdRefDictionary is null or the node is already recorded, which is why
            // GetImplementation assigns a fresh dictionary before its first Init call.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
