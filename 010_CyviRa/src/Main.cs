/*
 * Builds, as a Windows Workflow activity tree, a run that prepares Python and script paths and
 * shows the combined path text. It then runs a Python script inside an isolated 64-bit Python
 * scope, reads vainqueurs_tdf.json, turns its JSON array into a DataTable, and writes one
 * spreadsheet row per record under a header row in a newly created liste_vainqueurs_TDF.xlsx. The
 * constructor sets the expression namespaces, the assembly references and the compiled-expression
 * root, and points Implementation at GetImplementation, which the runtime calls to get the tree.
 * Workflow variables declared on the outer Sequence carry data between steps, including into the
 * nested Python and Excel delegate bodies. Every node built there passes through Init, which
 * records it under a string id in IdRefDictionary.
 */
#pragma warning disable
namespace CyviRa {
    using System;
    using System.Activities;
    using System.Activities.Statements;
    using System.Activities.Expressions;
    using System.Activities.Validation;
    using System.Activities.XamlIntegration;
    using Microsoft.VisualBasic.Activities;
    using System.Collections.Generic;
    using System.Data;
    using System.Net.Mail;
    using System.Xml;
    using UiPath.Core;
    using UiPath.Core.Activities;
    using UiPath.Excel.Activities;
    using UiPath.Excel;
    using UiPath.Shared.Activities;
    using UiPath.Excel.Activities.Business;
    
    
    /// <summary>
    /// These System.ComponentModel attributes mark the activity as browsable and group it under the
    /// "CyviRa" category, for designers that read these attributes when listing activities.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("CyviRa")]
    public class Main : System.Activities.Activity {
        /// <summary>
        /// Reads the "CyviRa.Main" resource set embedded in the assembly that holds this class. The
        /// GetString lookups below, by keys such as rv22, rv48 and rv99, supply several VB
        /// expression texts, one literal path value and some display names. Those values are
        /// therefore not visible in this file: changing them means editing the resource, not this
        /// code.
        /// </summary>
        private global::System.Resources.ResourceManager _rm = new global::System.Resources.ResourceManager("CyviRa.Main", typeof(Main).Assembly);
        
        /// <summary>
        /// Namespaces imported for the VB expression text in the tree. With them, expressions such
        /// as "dataTablePalmares.Rows.Count" and the JArray and DataTable variable types resolve
        /// without full qualification. An expression that uses a type from a namespace missing here
        /// will not resolve.
        /// </summary>
        private static readonly string[] ImplementationNamespaces = new string[] {
            "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation",
            "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System",
            "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data",
            "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml",
            "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup", "GlobalVariablesNamespace",
            "GlobalConstantsNamespace", "UiPath.Python", "UiPath.Python.Activities", "UiPath.Shared.Activities",
            "System.Reflection", "System.Linq.Expressions", "System.Runtime.Serialization", "System.Numerics",
            "System.Activities.Runtime.Collections", "UiPath.Platform.ResourceHandling", "Newtonsoft.Json.Linq",
            "Newtonsoft.Json", "System.Dynamic", "System.ComponentModel", "System.Collections.Specialized",
            "UiPath.Web.Activities", "System.Xml.Serialization", "System.Security", "UiPath.Database",
            "UiPath.Database.Activities", "UiPath.Excel", "UiPath.Excel.Activities", "UiPath.Excel.Activities.Business",
            "UiPath.IntegrationService.Activities.Runtime.Models.FilterBuilder", "UiPath.IntegrationService.Activities.Runtime.Models",
            "UiPath.IntegrationService.Activities.Runtime.Helpers.TypeDetailsCustomization",
            "UiPath.IntegrationService.Activities.Runtime.Activities", "UiPath.Platform.Activities"
        };
        
        /// <summary>
        /// Assembly names that the constructor turns into AssemblyReference objects. Types named in
        /// the expressions must come from one of these assemblies; for example, the JArray variable
        /// relies on the Newtonsoft.Json entry and the DataTable on System.Data.
        /// </summary>
        private static readonly string[] ImplementationAssemblies = new string[] {
            "Microsoft.VisualBasic", "Microsoft.VisualBasic.Core", "Microsoft.VisualBasic.Forms", "mscorlib", "Newtonsoft.Json",
            "NPOI.Core", "PresentationCore", "PresentationFramework", "System", "System.Activities", "System.CodeDom",
            "System.Collections", "System.Collections.Immutable", "System.Collections.NonGeneric", "System.Collections.Specialized",
            "System.ComponentModel", "System.ComponentModel.EventBasedAsync", "System.ComponentModel.Primitives",
            "System.ComponentModel.TypeConverter", "System.Configuration.ConfigurationManager", "System.Console", "System.Core",
            "System.Data", "System.Data.Common", "System.Data.DataSetExtensions", "System.Data.SqlClient", "System.Drawing",
            "System.Drawing.Common", "System.Drawing.Primitives", "System.Linq", "System.Linq.Expressions", "System.Linq.Parallel",
            "System.Linq.Queryable", "System.Memory", "System.Memory.Data", "System.Net.Mail", "System.ObjectModel",
            "System.Private.CoreLib", "System.Private.DataContractSerialization", "System.Private.ServiceModel",
            "System.Private.Uri", "System.Private.Xml", "System.Reflection.DispatchProxy", "System.Reflection.Metadata",
            "System.Reflection.TypeExtensions", "System.Runtime.InteropServices", "System.Runtime.Numerics",
            "System.Runtime.Serialization.Formatters", "System.Runtime.Serialization.Primitives", "System.Security.Permissions",
            "System.Xaml", "System.Xml", "System.Xml.Linq", "UiPath.Database", "UiPath.Database.Activities", "UiPath.Excel",
            "UiPath.Excel.Activities", "UiPath.Excel.Activities.Design", "UiPath.Platform", "UiPath.Python",
            "UiPath.Python.Activities", "UiPath.Studio.Constants", "UiPath.System.Activities", "UiPath.System.Activities.Design",
            "UiPath.System.Activities.ViewModels", "UiPath.Web.Activities", "UiPath.Workflow", "WindowsBase",
            "UiPath.IntegrationService.Activities.Runtime"
        };
        
        /// <summary>
        /// The steps must run in this order. ConstructorIdRefDictionary must exist before anything
        /// calls InitFromConstructor. GetImplementation also copies it, and the Dictionary copy
        /// constructor throws ArgumentNullException if that property is still null. The expression
        /// settings are attached to this activity instance, so they apply to the tree that
        /// Implementation later returns.
        /// </summary>
        public Main() {
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, ImplementationNamespaces);
            // Array.ConvertAll maps each plain name to an AssemblyReference, one for one and in
            // order. For example, "System.Data" becomes an AssemblyName whose Name is System.Data,
            // with no version or public key given.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, System.Array.ConvertAll(ImplementationAssemblies, assemblyName => new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName(assemblyName)}));
            // The runtime calls Implementation through this delegate when it needs the activity's
            // body, not here in the constructor. GetImplementation therefore builds a complete new
            // tree each time it is called.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Registers an expression-root object built around this activity. The runtime looks
            // there for compiled forms of the VB expressions in the tree, so the ExpressionText
            // strings below have to stay in step with what that root provides.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_cokqqorbkb.Main_Expressions(this));
        }
        
        /// <summary>
        /// Builds the tree from the inside out: the Python delegate first, then the workbook
        /// delegate, then the Excel process delegate that wraps it, and last the root Sequence that
        /// references all three. Variables are created here as locals, but expressions refer to
        /// them only by their Name strings. Renaming a variable therefore means updating every
        /// ExpressionText that mentions it. Variables belong to the root Sequence, so the nested
        /// delegate bodies can see them.
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // A fresh copy is made on every call. Init uses Dictionary.Add, which throws
            // ArgumentException on a duplicate key, so an earlier call's map must not be reused.
            // Starting from the constructor map keeps any entries recorded there.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Set from dataTablePalmares.Rows.Count once the JSON has been converted, and read
            // only by the write loop's condition. Until that assignment runs it holds the Int32
            // default of 0.
            System.Activities.Variable<System.Int32> nombreEnregistrements = new System.Activities.Variable<System.Int32> {Name = "nombreEnregistrements"};
            System.Activities.Variable<System.Data.DataTable> dataTablePalmares = new System.Activities.Variable<System.Data.DataTable> {Name = "dataTablePalmares"};
            System.Activities.Variable<System.String> annee = new System.Activities.Variable<System.String> {Name = "annee"};
            System.Activities.Variable<Newtonsoft.Json.Linq.JArray> tableauPalmares = new System.Activities.Variable<Newtonsoft.Json.Linq.JArray> {Name = "tableauPalmares"};
            System.Activities.Variable<System.String> affichageJSON = new System.Activities.Variable<System.String> {Name = "affichageJSON"};
            System.Activities.Variable<System.String> listeChemins = new System.Activities.Variable<System.String> {Name = "listeChemins"};
            System.Activities.Variable<System.String> cheminScriptPython = new System.Activities.Variable<System.String> {Name = "cheminScriptPython"};
            System.Activities.Variable<System.String> racineApplicationsLocales = new System.Activities.Variable<System.String> {Name = "racineApplicationsLocales"};
            System.Activities.Variable<System.String> librairiePython312 = new System.Activities.Variable<System.String> {Name = "librairiePython312"};
            System.Activities.Variable<System.String> environnementPython312 = new System.Activities.Variable<System.String> {Name = "environnementPython312"};
            // Loop counter for the spreadsheet writes. It is set to 1 just before the loop, and
            // each record goes to sheet row numeroEnregistrement+1 because row 1 holds the
            // headers.
            System.Activities.Variable<System.Int32> numeroEnregistrement = new System.Activities.Variable<System.Int32> {Name = "numeroEnregistrement"};
            
            // Body delegate passed to PythonScope. Its argument, named
            // "PythonEngineSessionProperty", receives the value the scope hands to its body when
            // it runs the handler.
            System.Activities.ActivityAction<object> pythonBody = new System.Activities.ActivityAction<object>();
            pythonBody.DisplayName = "ActivityAction`1";
            System.Activities.DelegateInArgument<object> pythonSession = new System.Activities.DelegateInArgument<object>();
            pythonSession.Name = "PythonEngineSessionProperty";
            pythonBody.Argument = pythonSession;
            // The handler is a single LoadScript. The VB & operator appends
            // "/Liste_vainqueurs_tdf.py" to cheminScriptPython; for example, "C:\scripts" would
            // become "C:\scripts/Liste_vainqueurs_tdf.py", a mixed separator that Windows paths
            // accept. Code and Result are null, so the script comes only from that file and the
            // loaded script object is not stored in any variable.
            pythonBody.Handler = Init(new System.Activities.Statements.Sequence() {
                    Activities = {
                        Init(new UiPath.Python.Activities.LoadScript() {
                                ScriptFile = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = "cheminScriptPython & \"/Liste_vainqueurs_tdf.py\""}), 
                                Code = null, 
                                Result = null, 
                                DisplayName = "Chargement du script Python"
                            }, "LoadScript_1")
                    }, 
                    DisplayName = "Traitement"
                }, "Sequence_3");
            
            // Body delegate for ExcelProcessScopeX, whose argument is named
            // "ExcelProcessScopeTag". Its Handler is assigned further down, after workbookBody has
            // been built, because that handler places workbookBody inside an
            // ExcelApplicationScope.
            System.Activities.ActivityAction<UiPath.Excel.IExcelProcess> excelProcessBody = new System.Activities.ActivityAction<UiPath.Excel.IExcelProcess>();
            excelProcessBody.DisplayName = "ActivityAction`1";
            System.Activities.DelegateInArgument<UiPath.Excel.IExcelProcess> excelProcess = new System.Activities.DelegateInArgument<UiPath.Excel.IExcelProcess>();
            excelProcess.Name = "ExcelProcessScopeTag";
            excelProcessBody.Argument = excelProcess;
            
            // Body delegate for the ExcelApplicationScope. Its argument, named
            // "ExcelWorkbookScope", receives the open workbook, while the write activities inside
            // name their sheet explicitly as Feuil1.
            System.Activities.ActivityAction<UiPath.Excel.WorkbookApplication> workbookBody = new System.Activities.ActivityAction<UiPath.Excel.WorkbookApplication>();
            workbookBody.DisplayName = "ActivityAction`1";
            // The argument that the ExcelApplicationScope fills with the open workbook when it
            // runs workbookBody.
            System.Activities.DelegateInArgument<UiPath.Excel.WorkbookApplication> workbook = new System.Activities.DelegateInArgument<UiPath.Excel.WorkbookApplication>();
            workbook.Name = "ExcelWorkbookScope";
            workbookBody.Argument = workbook;
            // Writes the headers "Edition", "Vainqueur", "Second" and "Troisième" into A1 to D1 of
            // Feuil1, resets numeroEnregistrement to 1, then loops while
            // numeroEnregistrement<=nombreEnregistrements. Each pass writes columns A to D at row
            // numeroEnregistrement+1, using cell texts from resource expressions, and then adds 1.
            // With 3 records, rows 2, 3 and 4 are filled, the counter reaches 4, and 4<=3 ends the
            // loop. With 0 records, 1<=0 fails at the first check and only the header row is
            // written.
            workbookBody.Handler = Init(new System.Activities.Statements.Sequence() {
                    Activities = {
                        Init(new System.Activities.Statements.Sequence() {
                                Activities = {
                                    Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                            Cell = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "A1", DisplayName = "Literal<String>"}), 
                                            Text = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Edition", DisplayName = "Literal<String>"}), 
                                            SheetName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Feuil1", DisplayName = "Literal<String>"}), 
                                            DisplayName = "Colonne A"
                                        }, "ExcelWriteCell_9"),
                                    Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                            Cell = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "B1", DisplayName = "Literal<String>"}), 
                                            Text = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Vainqueur", DisplayName = "Literal<String>"}), 
                                            SheetName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Feuil1", DisplayName = "Literal<String>"}), 
                                            DisplayName = "Colonne B"
                                        }, "ExcelWriteCell_10"),
                                    Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                            Cell = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "C1", DisplayName = "Literal<String>"}), 
                                            Text = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Second", DisplayName = "Literal<String>"}), 
                                            SheetName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Feuil1", DisplayName = "Literal<String>"}), 
                                            DisplayName = "Colonne C"
                                        }, "ExcelWriteCell_11"),
                                    Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                            Cell = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "D1", DisplayName = "Literal<String>"}), 
                                            Text = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Troisième", DisplayName = "Literal<String>"}), 
                                            SheetName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Feuil1", DisplayName = "Literal<String>"}), 
                                            DisplayName = "Colonne D"
                                        }, "ExcelWriteCell_12"),
                                    Init(new System.Activities.Statements.Assign() {
                                            To = new System.Activities.OutArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>() {ExpressionText = "numeroEnregistrement", DisplayName = "VisualBasicReference<Int32>"}), 
                                            Value = new System.Activities.InArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>() {ExpressionText = "1"}), 
                                            DisplayName = "Initialisation de numeroEnregistrement"
                                        }, "Assign_4"),
                                    Init(new UiPath.Core.Activities.InterruptibleWhile() {
                                            Body = Init(new System.Activities.Statements.Sequence() {
                                                    Activities = {
                                                        Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                Cell = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = "\"A\" & (numeroEnregistrement+1).ToString"}), 
                                                                Text = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = _rm.GetString("rv79")}), 
                                                                SheetName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Feuil1", DisplayName = "Literal<String>"}), 
                                                                DisplayName = "Colonne A (Edition)"
                                                            }, "ExcelWriteCell_23"),
                                                        Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                Cell = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = "\"B\" & (numeroEnregistrement+1).ToString"}), 
                                                                Text = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = _rm.GetString("rv82")}), 
                                                                SheetName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Feuil1", DisplayName = "Literal<String>"}), 
                                                                DisplayName = "Colonne B (Vainqueur)"
                                                            }, "ExcelWriteCell_27"),
                                                        Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                Cell = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = "\"C\" & (numeroEnregistrement+1).ToString"}), 
                                                                Text = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = _rm.GetString("rv85")}), 
                                                                SheetName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Feuil1", DisplayName = "Literal<String>"}), 
                                                                DisplayName = "Colonne C (Deuxième)"
                                                            }, "ExcelWriteCell_28"),
                                                        Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                Cell = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = "\"D\" & (numeroEnregistrement+1).ToString"}), 
                                                                Text = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = _rm.GetString("rv88")}), 
                                                                SheetName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "Feuil1", DisplayName = "Literal<String>"}), 
                                                                DisplayName = "Colonne D (Troisième)"
                                                            }, "ExcelWriteCell_29"),
                                                        Init(new System.Activities.Statements.Assign() {
                                                                To = new System.Activities.OutArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>() {ExpressionText = "numeroEnregistrement", DisplayName = "VisualBasicReference<Int32>"}), 
                                                                Value = new System.Activities.InArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>() {ExpressionText = "numeroEnregistrement + 1"}), 
                                                                DisplayName = "Incrémentation de numeroEnregistrement"
                                                            }, "Assign_3")
                                                    }, 
                                                    DisplayName = "Corps"
                                                }, "Sequence_48"), 
                                            Condition = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>() {ExpressionText = "numeroEnregistrement<=nombreEnregistrements", DisplayName = "VisualBasicValue<Boolean>"}, 
                                            MaxIterations = null, 
                                            CurrentIndex = null, 
                                            DisplayName = "While"
                                        }, "InterruptibleWhile_1")
                                }, 
                                DisplayName = "Mise en en place des titres en ligne 1"
                            }, "Sequence_22")
                    }, 
                    DisplayName = "Faire"
                }, "Sequence_23");
            
            // The handler runs one ExcelApplicationScope on the relative path
            // "liste_vainqueurs_TDF.xlsx". CreateNewFile lets the scope create the workbook when
            // no file exists, and ReadOnly is false so the cell writes can happen. AutoSave is
            // set, so there is no separate save step in the body. Visible shows the workbook while
            // it is written. InstanceCachePeriod is 3000, and the display name comes from resource
            // key rv99.
            excelProcessBody.Handler = Init(new System.Activities.Statements.Sequence() {
                    Activities = {
                        Init(new UiPath.Excel.Activities.ExcelApplicationScope() {
                                Body = workbookBody, 
                                Password = null, 
                                EditPassword = null, 
                                WorkbookPath = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "liste_vainqueurs_TDF.xlsx", DisplayName = "Literal<String>"}), 
                                Visible = true, 
                                CreateNewFile = true, 
                                AutoSave = true, 
                                ReadOnly = false, 
                                StartAsProcess = false, 
                                MacroSetting = default(UiPath.Excel.MacroSetting), 
                                InstanceCachePeriod = new System.Activities.InArgument<System.Int32>(new System.Activities.Expressions.Literal<System.Int32>() {Value = 3000, DisplayName = "Literal<Int32>"}), 
                                SensitivityOperation = default(UiPath.Excel.ExcelLabelOperation), 
                                SensitivityLabel = null, 
                                ExistingWorkbook = null, 
                                Workbook = null, 
                                DisplayName = _rm.GetString("rv99")
                            }, "ExcelApplicationScope_2")
                    }, 
                    DisplayName = "Faire"
                }, "Sequence_33");
            
            // Runs in this order: set four path variables; build listeChemins and show it; run the
            // Python scope; read vainqueurs_tdf.json into affichageJSON and show it; deserialize
            // it into tableauPalmares; convert that to dataTablePalmares; count its rows and show
            // the count; delete the old workbook; write the workbook; show "Fin du listage". The
            // count must be set before the Excel scope, because the loop reads it. The delete
            // comes before the CreateNewFile scope so that a workbook left from an earlier run is
            // not reopened.
            return Init(new System.Activities.Statements.Sequence() {
                    Variables = {
                        nombreEnregistrements, 
                        dataTablePalmares, 
                        annee, 
                        tableauPalmares, 
                        affichageJSON, 
                        listeChemins, 
                        cheminScriptPython, 
                        racineApplicationsLocales, 
                        librairiePython312, 
                        environnementPython312, 
                        numeroEnregistrement
                    }, 
                    Activities = {
                        Init(new UiPath.Core.Activities.MultipleAssign() {
                                AssignOperations = new System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation> {
                                    Init(new UiPath.Core.Activities.AssignOperation() {
                                        DisplayName = default(System.String), 
                                        To = new System.Activities.OutArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>() {ExpressionText = "racineApplicationsLocales", DisplayName = "VisualBasicReference<String>"}), 
                                        Value = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = _rm.GetString("rv22")})
                                    }, "AssignOperation_1"), 
                                    Init(new UiPath.Core.Activities.AssignOperation() {
                                        DisplayName = default(System.String), 
                                        To = new System.Activities.OutArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>() {ExpressionText = "environnementPython312", DisplayName = "VisualBasicReference<String>"}), 
                                        Value = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = _rm.GetString("rv24")})
                                    }, "AssignOperation_2"), 
                                    Init(new UiPath.Core.Activities.AssignOperation() {
                                        DisplayName = default(System.String), 
                                        To = new System.Activities.OutArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>() {ExpressionText = "librairiePython312", DisplayName = "VisualBasicReference<String>"}), 
                                        Value = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = _rm.GetString("rv25")})
                                    }, "AssignOperation_3"), 
                                    Init(new UiPath.Core.Activities.AssignOperation() {
                                        Value = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = _rm.GetString("rv26"), DisplayName = "Literal<String>"}), 
                                        DisplayName = default(System.String), 
                                        To = new System.Activities.OutArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>() {ExpressionText = "cheminScriptPython", DisplayName = "VisualBasicReference<String>"})
                                    }, "AssignOperation_4")
                                }, 
                                DisplayName = _rm.GetString("rv28")
                            }, "MultipleAssign_1"),
                        Init(new System.Activities.Statements.Assign() {
                                To = new System.Activities.OutArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>() {ExpressionText = "listeChemins", DisplayName = "VisualBasicReference<String>"}), 
                                Value = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = _rm.GetString("rv29")}), 
                                DisplayName = "Concaténation de la liste des chemins"
                            }, "Assign_1"),
                        Init(new UiPath.Core.Activities.MessageBox() {
                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() {Value = global::System.TimeSpan.Parse("00:00:00", global::System.Globalization.CultureInfo.InvariantCulture), DisplayName = "Literal<TimeSpan>"}), 
                                Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "listeChemins"}), 
                                Buttons = null, 
                                Caption = null, 
                                TopMost = null, 
                                ChosenButton = null, 
                                DisplayName = "Affichage de la liste des chemins"
                            }, "MessageBox_6"),
                        Init(new UiPath.Python.Activities.PythonScope() {
                                Version = default(UiPath.Python.Version), 
                                Path = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = "environnementPython312"}), 
                                LibraryPath = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = "librairiePython312"}), 
                                TargetPlatform = UiPath.Python.TargetPlatform.x64, 
                                WorkingFolder = null, 
                                OperationTimeout = null, 
                                ShowConsole = false, 
                                Isolated = true, 
                                DisplayName = "Python Scope", 
                                Body = pythonBody
                            }, "PythonScope_2"),
                        Init(new UiPath.Core.Activities.ReadTextFile() {
                                Content = new System.Activities.OutArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>() {ExpressionText = "affichageJSON", DisplayName = "VisualBasicReference<String>"}), 
                                FileName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "vainqueurs_tdf.json", DisplayName = "Literal<String>"}), 
                                File = null, 
                                Encoding = null, 
                                ContinueOnError = null, 
                                Result = null, 
                                DisplayName = "Lecture vainqueurs_tdf.json"
                            }, "ReadTextFile_2"),
                        Init(new UiPath.Core.Activities.MessageBox() {
                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() {Value = global::System.TimeSpan.Parse("00:00:00", global::System.Globalization.CultureInfo.InvariantCulture), DisplayName = "Literal<TimeSpan>"}), 
                                Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Fichier vainqueurs_tdf.json : \" + affichageJSON"}), 
                                Buttons = null, 
                                Caption = null, 
                                TopMost = null, 
                                ChosenButton = null, 
                                DisplayName = "Affichage vainqueurs_tdf.json"
                            }, "MessageBox_12"),
                        Init(new UiPath.Web.Activities.DeserializeJsonArray() {
                                JsonArray = new System.Activities.OutArgument<Newtonsoft.Json.Linq.JArray>(new Microsoft.VisualBasic.Activities.VisualBasicReference<Newtonsoft.Json.Linq.JArray>() {ExpressionText = "tableauPalmares", DisplayName = "VisualBasicReference<JArray>"}), 
                                JsonString = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() {ExpressionText = "affichageJSON"}), 
                                DisplayName = "Désérialisation dans un tableau JArray"
                            }, "DeserializeJsonArray_2"),
                        Init(new System.Activities.Statements.Assign() {
                                Value = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>() {ExpressionText = _rm.GetString("rv48")}), 
                                DisplayName = "Conversion JArray vers DataTable", 
                                To = new System.Activities.OutArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>() {ExpressionText = "dataTablePalmares", DisplayName = "VisualBasicReference<DataTable>"})
                            }, "Assign_2"),
                        Init(new System.Activities.Statements.Assign() {
                                Value = new System.Activities.InArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>() {ExpressionText = "dataTablePalmares.Rows.Count"}), 
                                DisplayName = "Définition nombre enregistrements", 
                                To = new System.Activities.OutArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>() {ExpressionText = "nombreEnregistrements", DisplayName = "VisualBasicReference<Int32>"})
                            }, "Assign_5"),
                        Init(new UiPath.Core.Activities.MessageBox() {
                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() {Value = global::System.TimeSpan.Parse("00:00:00", global::System.Globalization.CultureInfo.InvariantCulture), DisplayName = "Literal<TimeSpan>"}), 
                                Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = _rm.GetString("rv53")}), 
                                Buttons = null, 
                                Caption = null, 
                                TopMost = null, 
                                ChosenButton = null, 
                                DisplayName = "Affichage nombre enregistrements"
                            }, "MessageBox_15"),
                        Init(new UiPath.Core.Activities.DeleteFileX() {
                                Path = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() {Value = "liste_vainqueurs_TDF.xlsx", DisplayName = "Literal<String>"}), 
                                DisplayName = "Delete File"
                            }, "DeleteFileX_2"),
                        Init(new UiPath.Excel.Activities.Business.ExcelProcessScopeX() {
                                Body = excelProcessBody, 
                                ProcessMode = null, 
                                LaunchMethod = null, 
                                LaunchTimeout = null, 
                                FileConflictResolution = null, 
                                ExistingProcessAction = null, 
                                DisplayAlerts = null, 
                                ShowExcelWindow = null, 
                                MacroSettings = null, 
                                DisplayName = "Excel Process Scope"
                            }, "ExcelProcessScopeX_4"),
                        Init(new UiPath.Core.Activities.MessageBox() {
                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() {Value = global::System.TimeSpan.Parse("00:00:00", global::System.Globalization.CultureInfo.InvariantCulture), DisplayName = "Literal<TimeSpan>"}), 
                                Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Fin du listage\""}), 
                                Buttons = null, 
                                Caption = null, 
                                TopMost = null, 
                                ChosenButton = null, 
                                DisplayName = "Message de fin de traitement"
                            }, "MessageBox_13")
                    }, 
                    DisplayName = "Main Sequence"
                }, "Sequence_1");
        }
        
        /// <summary>
        /// Filled by InitFromConstructor. Each call to GetImplementation copies it to seed that
        /// call's IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {
            get;
            set;
        }
        
        /// <summary>
        /// Records node under idRef and returns the same node, so the call can wrap an expression
        /// inline. Dictionary.Add throws if the same node is recorded twice.
        /// </summary>
        private T InitFromConstructor<T>(T node, string idRef) {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        
        /// <summary>
        /// Maps each node of the current tree to its id string, such as "ExcelWriteCell_9". It is
        /// replaced by a new dictionary on every GetImplementation call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {
            get;
            set;
        }
        
        /// <summary>
        /// Returns the node it was given, so calls can nest inside object and collection
        /// initializers. Arguments are evaluated first, so a parent's child nodes are recorded
        /// before the parent. For example, LoadScript_1 is added before Sequence_3. A node passed
        /// twice makes Dictionary.Add throw ArgumentException.
        /// </summary>
        private T Init<T>(T node, string idRef) {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
