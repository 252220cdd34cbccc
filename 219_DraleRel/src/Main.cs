/*
 * Builds a workflow activity that fetches text with an HTTP GET and parses it as a JSON array. It
 * writes a six-column header row and then one row per array element to the "Voitures" sheet of
 * voitures_sport.xlsx, and ends by showing a message box. The constructor registers the
 * namespaces, assembly references and compiled expression root that the Visual Basic expression
 * texts need. It also points Implementation at GetImplementation, which builds the activity tree.
 * GetImplementation seeds IdRefDictionary from ConstructorIdRefDictionary, and Init records every
 * node with its id string, so the constructor's map must exist before the tree is built.
 */
using System;
using System.Collections.Generic;
using Activities_Statements = System.Activities.Statements;
using Newtonsoft_Json_Linq = Newtonsoft.Json.Linq;
namespace DraleRel
{
    /// <summary>
    /// Browsable and categorized under "DraleRel", so the activity is listed in designer toolboxes
    /// under that category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("DraleRel")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Supplies several literal values from embedded resources under "DraleRel.Main": the
        /// request endpoint, some display names, and the expression texts that read each car's
        /// fields. Renaming the resource base name or any key breaks the build of the tree at run
        /// time, not at compile time.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("DraleRel.Main", typeof(Main).Assembly);
        /// <summary>
        /// Only sets up what the workflow runtime needs to later build and run the tree: an empty
        /// id map, the expression namespaces and references, the Implementation delegate and the
        /// compiled expression root. No activity of the workflow is created here, so constructing a
        /// Main does no network or file work. Keep the id map assignment ahead of everything that
        /// could read it, because GetImplementation copies it.
        /// </summary>
        public Main()
        {
            // Must be non-null before GetImplementation runs, because the Dictionary copy
            // constructor used there throws ArgumentNullException on a null source.
            // InitFromConstructor adds to this same map, so it must also exist before any call to
            // that method. It starts empty, so with nothing added here the copy in
            // GetImplementation also starts empty.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These namespaces let the Visual Basic expression texts in the tree use unqualified
            // type names. The JArray that holds tableauVoitures resolves through
            // Newtonsoft.Json.Linq, and Int32 and String conversions such as numeroLigne.ToString
            // resolve through System. Removing an entry can make an expression that uses one of
            // its types fail to resolve, and each namespace needs a matching assembly in the
            // reference list set next. Several entries, such as the UiPath ones, tie the
            // expressions to those libraries being present at run time.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>() {
                    "GlobalConstantsNamespace",
                    "GlobalVariablesNamespace",
                    "Microsoft.VisualBasic",
                    "Microsoft.VisualBasic.Activities",
                    "Newtonsoft.Json",
                    "Newtonsoft.Json.Linq",
                    "System",
                    "System.Activities",
                    "System.Activities.Expressions",
                    "System.Activities.Statements",
                    "System.Activities.Validation",
                    "System.Activities.XamlIntegration",
                    "System.Collections",
                    "System.Collections.Generic",
                    "System.Collections.ObjectModel",
                    "System.Data",
                    "System.Diagnostics",
                    "System.Drawing",
                    "System.IO",
                    "System.Linq",
                    "System.Net.Mail",
                    "System.Windows.Markup",
                    "System.Xml",
                    "System.Xml.Linq",
                    "System.Xml.Serialization",
                    "UiPath.Core",
                    "UiPath.Core.Activities",
                    "UiPath.Excel"});
            // Pairs with the namespace list: each namespace listed above is found in one of these
            // assemblies. For example, Newtonsoft.Json supplies the JArray type used by
            // tableauVoitures, and UiPath.Web.Activities supplies the HTTP and JSON activities.
            // Adding a namespace whose types sit in an assembly not listed here leaves expressions
            // that use those types unresolvable. The order of the list has no meaning for lookups.
            // Duplicates would only repeat a reference.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>() {
                    new System.Activities.Expressions.AssemblyReference() {
                            // Every reference here is built from a simple assembly name string
                            // with no version, culture or public key token. The AssemblyName
                            // constructor parses that string as a display name, so the assembly
                            // actually used is whichever one the host resolves by that name. Keep
                            // the same form when adding entries, and spell each name exactly as
                            // the assembly's simple name, since a misspelt name gives a reference
                            // that matches nothing.
                            AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("Newtonsoft.Json")},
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
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Composition")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")},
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
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Web.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}});
            // Implementation is a Func<Activity>. Assigning the method group defers building the
            // child tree until the runtime asks for it, which is when it caches the activity's
            // metadata. Because of this, the resource lookups through _rm and every Init call
            // happen inside GetImplementation and not in the constructor. A fault there, such as a
            // missing resource key giving a null expression text, therefore surfaces when the
            // workflow is prepared, not when Main is constructed.
            this.Implementation = this.GetImplementation;
            // Hooks the compiled expression root to this activity, so the Visual Basic expression
            // texts used below (the counters, the cell addresses, the cell values) are evaluated
            // by DraleRel.Main_Expressions at run time.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new DraleRel.Main_Expressions(this));
        }

        /// <summary>
        /// Builds and returns the whole child tree as one root Sequence. Every node is passed
        /// through Init together with a fixed id string, such as "HttpClient_1" or "ForEach`1_1",
        /// so IdRefDictionary ends up mapping each created object to its id. Each call builds new
        /// objects and a new map, so calling it twice never collides on dictionary keys. Ids must
        /// stay unique per node within one build, because lookups by id would otherwise be
        /// ambiguous, although the dictionary itself only checks that the objects are unique.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // A new copy is made on every call, so ids added by Init during one build never leak
            // into the constructor's map or into a later build. Any entries placed in
            // ConstructorIdRefDictionary through InitFromConstructor appear in every build. If the
            // same object were both in the constructor's map and passed to Init, Add would throw,
            // because the copy already holds that key.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The top-level steps run strictly in this order. First the GET stores its response
            // text in listeVoitures, and DeserializeJsonArray turns that text into
            // tableauVoitures. Next the old workbook is deleted, the counters are set to 0 and 2,
            // the Excel scope writes the headers and rows, and the message box runs last.
            // Deserializing before the Excel scope matters, because the ForEach enumerates
            // tableauVoitures. Resetting the counters before the scope makes the first data row
            // land on row 2, directly under the headers in row 1. Example with three elements:
            // rows 2, 3 and 4 are written, and the run ends with numeroLigne 5 and
            // numeroEnregistrement 3.
            return (System.Activities.Activity)this.Init(new Activities_Statements.Sequence() {
                    Variables = {
                            new System.Activities.Variable<string>()
                            {
                                Name = "listeVoitures",
                                Modifiers = System.Activities.VariableModifiers.None,
                            },
                            new System.Activities.Variable<Newtonsoft_Json_Linq.JArray>()
                            {
                                Name = "tableauVoitures",
                                Modifiers = System.Activities.VariableModifiers.None,
                            },
                            new System.Activities.Variable<int>()
                            {
                                Name = "numeroEnregistrement",
                                Modifiers = System.Activities.VariableModifiers.None,
                            },
                            new System.Activities.Variable<int>()
                            {
                                Name = "numeroLigne",
                                Modifiers = System.Activities.VariableModifiers.None,
                            }},
                    Activities = {
                            (System.Activities.Activity)this.Init(new UiPath.Web.Activities.HttpClient() {
                                    EndPoint = new System.Activities.InArgument<string>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<string>()
                                        {
                                            Value = this._rm.GetString("rv8"),
                                            Result = null,
                                            DisplayName = @"Literal<String>",
                                        },
                                    },
                                    Method = UiPath.Web.Method.GET,
                                    AcceptFormat = UiPath.Web.AcceptHeaderType.JSON,
                                    BodyFormat = "application/xml",
                                    Body = null,
                                    Headers = new System.Collections.Generic.Dictionary<string, System.Activities.InArgument<string>>(),
                                    Cookies = new System.Collections.Generic.Dictionary<string, System.Activities.InArgument<string>>(),
                                    Parameters = new System.Collections.Generic.Dictionary<string, System.Activities.InArgument<string>>(),
                                    UrlSegments = new System.Collections.Generic.Dictionary<string, System.Activities.InArgument<string>>(),
                                    Attachments = new System.Collections.Generic.Dictionary<string, System.Activities.InArgument<string>>(),
                                    FileAttachments = null,
                                    ResourcePath = null,
                                    Username = null,
                                    Password = null,
                                    SecurePassword = null,
                                    ConsumerKey = null,
                                    ConsumerSecret = null,
                                    OAuth1Token = null,
                                    OAuth1TokenSecret = null,
                                    OAuth2Token = null,
                                    TimeoutMS = new System.Activities.InArgument<int>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<int>()
                                        {
                                            Value = 6000,
                                            Result = null,
                                            DisplayName = @"Literal<Int32>",
                                        },
                                    },
                                    EnableSSLVerification = new System.Activities.InArgument<bool>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<bool>()
                                        {
                                            Value = true,
                                            Result = null,
                                            DisplayName = @"Literal<Boolean>",
                                        },
                                    },
                                    ClientCertificate = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("Nothing")),
                                    ClientCertificatePassword = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("Nothing")),
                                    SecureClientCertificatePassword = null,
                                    ContinueOnError = null,
                                    Result = new System.Activities.OutArgument<string>()
                                    {
                                        Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>()
                                        {
                                            ExpressionText = "listeVoitures",
                                            Result = null,
                                            DisplayName = @"VisualBasicReference<String>",
                                        },
                                    },
                                    StatusCode = null,
                                    ResponseHeaders = null,
                                    ResponseAttachment = null,
                                    AuthenticationType = UiPath.Web.Activities.HttpClient.AuthType.None,
                                    DisplayName = "Requête http",
                                }, "HttpClient_1"),
                            (System.Activities.Activity)this.Init(new UiPath.Web.Activities.DeserializeJsonArray() {
                                    JsonString = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("listeVoitures")),
                                    JsonArray = new System.Activities.OutArgument<Newtonsoft_Json_Linq.JArray>()
                                    {
                                        Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<Newtonsoft_Json_Linq.JArray>()
                                        {
                                            ExpressionText = "tableauVoitures",
                                            Result = null,
                                            DisplayName = @"VisualBasicReference<JArray>",
                                        },
                                    },
                                    DisplayName = "Désérialisation dans un tableau JArray",
                                }, "DeserializeJsonArray_1"),
                            (System.Activities.Activity)this.Init(new UiPath.Core.Activities.Delete() {
                                    Path = new System.Activities.InArgument<string>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<string>()
                                        {
                                            Value = "voitures_sport.xlsx",
                                            Result = null,
                                            DisplayName = @"Literal<String>",
                                        },
                                    },
                                    ResourceFile = null,
                                    ContinueOnError = new System.Activities.InArgument<bool>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<bool>()
                                        {
                                            Value = true,
                                            Result = null,
                                            DisplayName = @"Literal<Boolean>",
                                        },
                                    },
                                    DisplayName = this._rm.GetString("rv19"),
                                }, "Delete_1"),
                            (System.Activities.Activity)this.Init(new Activities_Statements.Assign() {
                                    To = new System.Activities.OutArgument<int>()
                                    {
                                        Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>()
                                        {
                                            ExpressionText = "numeroEnregistrement",
                                            Result = null,
                                            DisplayName = @"VisualBasicReference<Int32>",
                                        },
                                    },
                                    Value = new System.Activities.InArgument<int>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<int>()
                                        {
                                            Value = 0,
                                            Result = null,
                                            DisplayName = @"Literal<Int32>",
                                        },
                                    },
                                    DisplayName = "Initialisation de numeroEnregistrement",
                                }, "Assign_1"),
                            (System.Activities.Activity)this.Init(new Activities_Statements.Assign() {
                                    To = new System.Activities.OutArgument<int>()
                                    {
                                        Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>()
                                        {
                                            ExpressionText = "numeroLigne",
                                            Result = null,
                                            DisplayName = @"VisualBasicReference<Int32>",
                                        },
                                    },
                                    Value = new System.Activities.InArgument<int>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<int>()
                                        {
                                            Value = 2,
                                            Result = null,
                                            DisplayName = @"Literal<Int32>",
                                        },
                                    },
                                    DisplayName = "Initialisation de numeroLigne",
                                }, "Assign_4"),
                            (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelApplicationScope() {
                                    Body = new System.Activities.ActivityAction<UiPath.Excel.WorkbookApplication>()
                                    {
                                        Argument = new System.Activities.DelegateInArgument<UiPath.Excel.WorkbookApplication>()
                                        {
                                            Name = "ExcelWorkbookScope",
                                        },
                                        DisplayName = "ActivityAction`1",
                                        Handler = (System.Activities.Activity)this.Init(new Activities_Statements.Sequence() {
                                                Activities = {
                                                        (System.Activities.Activity)this.Init(new Activities_Statements.Sequence() {
                                                                Activities = {
                                                                        (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                Cell = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "A1",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                Text = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "MARQUE",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                SheetName = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "Voitures",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                DisplayName = "Colonne 'MARQUE'",
                                                                            }, "ExcelWriteCell_7"),
                                                                        (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                Cell = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "B1",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                Text = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "MODELE",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                SheetName = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "Voitures",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                DisplayName = "Colonne 'MODELE'",
                                                                            }, "ExcelWriteCell_8"),
                                                                        (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                Cell = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "C1",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                Text = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "MOTEUR",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                SheetName = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "Voitures",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                DisplayName = "Colonne 'MOTEUR'",
                                                                            }, "ExcelWriteCell_9"),
                                                                        (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                Cell = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "D1",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                Text = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "CYLINDREE",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                SheetName = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "Voitures",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                DisplayName = "Colonne 'CYLINDREE'",
                                                                            }, "ExcelWriteCell_10"),
                                                                        (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                Cell = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "E1",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                Text = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "PUISSANCE",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                SheetName = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "Voitures",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                DisplayName = "Colonne 'PUISSANCE'",
                                                                            }, "ExcelWriteCell_11"),
                                                                        (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                Cell = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "F1",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                Text = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "VITESSE_DE_POINTE",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                SheetName = new System.Activities.InArgument<string>()
                                                                                {
                                                                                    Expression = new System.Activities.Expressions.Literal<string>()
                                                                                    {
                                                                                        Value = "Voitures",
                                                                                        Result = null,
                                                                                        DisplayName = @"Literal<String>",
                                                                                    },
                                                                                },
                                                                                DisplayName = "Colonne 'VITESSE_DE_POINTE'",
                                                                            }, "ExcelWriteCell_12"),
                                                                    },
                                                                DisplayName = "Mise en en place des en-têtes de colonnes",
                                                            }, "Sequence_11"),
                                                        (System.Activities.Activity)this.Init(new UiPath.Core.Activities.ForEach<object>() {
                                                                Values = new System.Activities.InArgument<System.Collections.IEnumerable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>("tableauVoitures")),
                                                                Body = new System.Activities.ActivityAction<object>()
                                                                {
                                                                    Argument = new System.Activities.DelegateInArgument<object>()
                                                                    {
                                                                        Name = "item",
                                                                    },
                                                                    DisplayName = "ActivityAction`1",
                                                                    Handler = (System.Activities.Activity)this.Init(new Activities_Statements.Sequence() {
                                                                            Activities = {
                                                                                    (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                            Cell = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("\"A\"&numeroLigne.ToString")),
                                                                                            Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv50"))),
                                                                                            SheetName = new System.Activities.InArgument<string>()
                                                                                            {
                                                                                                Expression = new System.Activities.Expressions.Literal<string>()
                                                                                                {
                                                                                                    Value = "Voitures",
                                                                                                    Result = null,
                                                                                                    DisplayName = @"Literal<String>",
                                                                                                },
                                                                                            },
                                                                                            DisplayName = "Ecriture de la marque dans Excel",
                                                                                        }, "ExcelWriteCell_1"),
                                                                                    (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                            Cell = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("\"B\"&numeroLigne.ToString")),
                                                                                            Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv53"))),
                                                                                            SheetName = new System.Activities.InArgument<string>()
                                                                                            {
                                                                                                Expression = new System.Activities.Expressions.Literal<string>()
                                                                                                {
                                                                                                    Value = "Voitures",
                                                                                                    Result = null,
                                                                                                    DisplayName = @"Literal<String>",
                                                                                                },
                                                                                            },
                                                                                            DisplayName = "Ecriture du modèle dans Excel",
                                                                                        }, "ExcelWriteCell_2"),
                                                                                    (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                            Cell = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("\"C\"&numeroLigne.ToString")),
                                                                                            Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv56"))),
                                                                                            SheetName = new System.Activities.InArgument<string>()
                                                                                            {
                                                                                                Expression = new System.Activities.Expressions.Literal<string>()
                                                                                                {
                                                                                                    Value = "Voitures",
                                                                                                    Result = null,
                                                                                                    DisplayName = @"Literal<String>",
                                                                                                },
                                                                                            },
                                                                                            DisplayName = "Ecriture du moteur dans Excel",
                                                                                        }, "ExcelWriteCell_3"),
                                                                                    (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                            Cell = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("\"D\"&numeroLigne.ToString")),
                                                                                            Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv59"))),
                                                                                            SheetName = new System.Activities.InArgument<string>()
                                                                                            {
                                                                                                Expression = new System.Activities.Expressions.Literal<string>()
                                                                                                {
                                                                                                    Value = "Voitures",
                                                                                                    Result = null,
                                                                                                    DisplayName = @"Literal<String>",
                                                                                                },
                                                                                            },
                                                                                            DisplayName = "Ecriture de la cylindrée dans Excel",
                                                                                        }, "ExcelWriteCell_4"),
                                                                                    (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                            Cell = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("\"E\"&numeroLigne.ToString")),
                                                                                            Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv62"))),
                                                                                            SheetName = new System.Activities.InArgument<string>()
                                                                                            {
                                                                                                Expression = new System.Activities.Expressions.Literal<string>()
                                                                                                {
                                                                                                    Value = "Voitures",
                                                                                                    Result = null,
                                                                                                    DisplayName = @"Literal<String>",
                                                                                                },
                                                                                            },
                                                                                            DisplayName = "Ecriture de la puissance dans Excel",
                                                                                        }, "ExcelWriteCell_5"),
                                                                                    (System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelWriteCell() {
                                                                                            Cell = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("\"F\"&numeroLigne.ToString")),
                                                                                            Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(this._rm.GetString("rv65"))),
                                                                                            SheetName = new System.Activities.InArgument<string>()
                                                                                            {
                                                                                                Expression = new System.Activities.Expressions.Literal<string>()
                                                                                                {
                                                                                                    Value = "Voitures",
                                                                                                    Result = null,
                                                                                                    DisplayName = @"Literal<String>",
                                                                                                },
                                                                                            },
                                                                                            DisplayName = "Ecriture de la vitesse de pointe dans Excel",
                                                                                        }, "ExcelWriteCell_6"),
                                                                                    (System.Activities.Activity)this.Init(new Activities_Statements.Sequence() {
                                                                                            Activities = {
                                                                                                    (System.Activities.Activity)this.Init(new Activities_Statements.Assign() {
                                                                                                            To = new System.Activities.OutArgument<int>()
                                                                                                            {
                                                                                                                Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>()
                                                                                                                {
                                                                                                                    ExpressionText = "numeroEnregistrement",
                                                                                                                    Result = null,
                                                                                                                    DisplayName = @"VisualBasicReference<Int32>",
                                                                                                                },
                                                                                                            },
                                                                                                            Value = new System.Activities.InArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("numeroEnregistrement + 1")),
                                                                                                            DisplayName = "Incrémentation de numeroEnregistrement",
                                                                                                        }, "Assign_2"),
                                                                                                    (System.Activities.Activity)this.Init(new Activities_Statements.Assign() {
                                                                                                            To = new System.Activities.OutArgument<int>()
                                                                                                            {
                                                                                                                Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>()
                                                                                                                {
                                                                                                                    ExpressionText = "numeroLigne",
                                                                                                                    Result = null,
                                                                                                                    DisplayName = @"VisualBasicReference<Int32>",
                                                                                                                },
                                                                                                            },
                                                                                                            Value = new System.Activities.InArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("numeroLigne +1")),
                                                                                                            DisplayName = "Incrémentation de numeroLigne",
                                                                                                        }, "Assign_5"),
                                                                                                },
                                                                                            DisplayName = "Incrémentation des compteurs",
                                                                                        }, "Sequence_8"),
                                                                                },
                                                                            DisplayName = this._rm.GetString("rv72"),
                                                                        }, "Sequence_5"),
                                                                },
                                                                Condition = null,
                                                                MaxIterations = null,
                                                                CurrentIndex = null,
                                                                DisplayName = "Balayage des enregistrements (Boucle ForEach)",
                                                            }, "ForEach`1_1"),
                                                    },
                                                DisplayName = "Traitement Excel",
                                            }, "Sequence_12"),
                                    },
                                    Password = null,
                                    EditPassword = null,
                                    WorkbookPath = new System.Activities.InArgument<string>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<string>()
                                        {
                                            Value = "voitures_sport.xlsx",
                                            Result = null,
                                            DisplayName = @"Literal<String>",
                                        },
                                    },
                                    Visible = true,
                                    CreateNewFile = true,
                                    AutoSave = true,
                                    ReadOnly = false,
                                    StartAsProcess = false,
                                    MacroSetting = UiPath.Excel.MacroSetting.EnableAll,
                                    InstanceCachePeriod = new System.Activities.InArgument<int>()
                                    {
                                        Expression = new System.Activities.Expressions.Literal<int>()
                                        {
                                            Value = 3000,
                                            Result = null,
                                            DisplayName = @"Literal<Int32>",
                                        },
                                    },
                                    SensitivityOperation = UiPath.Excel.ExcelLabelOperation.None,
                                    SensitivityLabel = null,
                                    ExistingWorkbook = null,
                                    Workbook = null,
                                    DisplayName = "Excel Application Scope",
                                }, "ExcelApplicationScope_3"),
                            (System.Activities.Activity)this.Init(new Activities_Statements.Sequence() {
                                    Activities = {
                                        (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox() {
                                                Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Fin du traitement (listage et export Excel)\"")),
                                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                                                {
                                                    Expression = new System.Activities.Expressions.Literal<System.TimeSpan>()
                                                    {
                                                        Value = System.TimeSpan.Parse("00:00:00"),
                                                        Result = null,
                                                        DisplayName = @"Literal<TimeSpan>",
                                                    },
                                                },
                                                Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>()
                                                {
                                                    Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>()
                                                    {
                                                        Value = UiPath.Core.Activities.ButtonOptions.Ok,
                                                        Result = null,
                                                        DisplayName = @"Literal<ButtonOptions>",
                                                    },
                                                },
                                                Caption = null,
                                                TopMost = new System.Activities.InArgument<bool>()
                                                {
                                                    Expression = new System.Activities.Expressions.Literal<bool>()
                                                    {
                                                        Value = true,
                                                        Result = null,
                                                        DisplayName = @"Literal<Boolean>",
                                                    },
                                                },
                                                ChosenButton = null,
                                                DisplayName = "Affichage d'un message de traitement",
                                            }, "MessageBox_6"),
                                    },
                                    DisplayName = "Fin du traitement",
                                }, "Sequence_9"),
                        },
                    DisplayName = "Accès au SGBD MySQL distant",
                }, "Sequence_3");
        }

        #region Dictionaries

        /// <summary>
        /// Holds node-to-id entries registered while the activity is being constructed.
        /// GetImplementation uses it as the starting contents of IdRefDictionary. Keys are node
        /// objects compared with the default equality of the key type, so two separate node objects
        /// never collide even when they are equal in content, while adding the same object twice
        /// throws. It is internal with a public-style setter, so other code in the assembly can
        /// replace it. Replacing it with null breaks the next GetImplementation call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Records a node with its id in the constructor-time map and returns the same node, so it
        /// can wrap an object creation inline, as Init does in the tree. Whatever it registers is
        /// copied into every later IdRefDictionary. It throws ArgumentException if the node object
        /// is already a key in the map, and ArgumentNullException if node is null.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add rejects a key that is already present instead of overwriting it.
            // Because of this, registering the same node object twice fails loudly and never
            // silently changes its id. Two different nodes with the same id string are accepted,
            // since only keys are checked.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // Returns the argument as an object, so callers cast it back, as the tree does with
            // its (System.Activities.Activity) casts around Init.
            return node;
        }

        /// <summary>
        /// Filled anew by each GetImplementation call. It starts as a copy of
        /// ConstructorIdRefDictionary, and Init adds one entry per node created in that build, for
        /// example the HttpClient node under "HttpClient_1". It is assigned before the first Init
        /// call, which matters because Init adds to it directly and would fail on null.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Used around every node in the tree. It registers the node under its id and hands the
        /// same object back, so the object initializer syntax can nest unchanged. It relies on
        /// IdRefDictionary having been set at the start of GetImplementation. Passing a node object
        /// that is already registered in the current map throws ArgumentException and aborts
        /// building the tree.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Uses Add, not the indexer. A node object that is already a key, whether copied from
            // the constructor map or added earlier in the same build, therefore throws instead of
            // having its id replaced. Nodes in the tree are all freshly created by new, so in the
            // tree as built here each key is distinct.
            this.IdRefDictionary.Add(node, idRef);
            // Returns the node unchanged, so the value placed in the tree is the same object that
            // was recorded in IdRefDictionary. Looking up a tree node in the map therefore finds
            // its id.
            return node;
        }

        #endregion
    }
}
