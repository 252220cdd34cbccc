/*
 * Defines a workflow activity that shows the HTML form named by its URI and takes the string the
 * form returns. It reads that string as a JSON array and copies six fields from the first element
 * into string variables. It then runs a SQL statement over ODBC with those six values as
 * parameters, and shows message boxes between the steps. The constructor registers the namespaces,
 * assembly references and compiled-expression root that the Visual Basic expression texts need,
 * then gives the runtime a delegate to GetImplementation, which builds the activity tree on
 * demand. Each node in that tree passes through Init, which records it with an id string in
 * IdRefDictionary, and that dictionary is reset from ConstructorIdRefDictionary on every build.
 * Two expression texts are read from the assembly's embedded resources instead of being written
 * inline.
 */
using GlobalConstantsNamespace;
using GlobalVariablesNamespace;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.Activities;
using Newtonsoft.Json;
using Newtonsoft.Json.Linq;
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Linq.Expressions;
using System.Net.Mail;
using System.Reflection;
using System.Windows.Markup;
using System.Xml;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Database;
using UiPath.Database.Activities;
using UiPath.Web.Activities;

namespace ZalraVik
{
    /// <summary>
    /// Activity whose whole behaviour is the Sequence returned by GetImplementation. Designers and
    /// property grids that honour these attributes list it as browsable under the category
    /// "ZalraVik". The class has no arguments of its own. All data flows through variables declared
    /// on the root Sequence, so nothing is passed in or returned by a caller.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("ZalraVik")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Sets up, in order, the dictionary that GetImplementation copies, the expression
        /// environment (imports and assembly references), the implementation delegate and the
        /// compiled-expression root. The tree itself is not built here. Building waits until the
        /// runtime invokes the delegate set below.
        /// </summary>
        public Main()
        {
            // Must be assigned before GetImplementation runs, because that method passes this
            // dictionary to the Dictionary copy constructor. A null source there throws instead of
            // producing an empty copy. Nothing in the shown code adds entries, so each build
            // starts from an empty copy.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Namespaces imported for the Visual Basic expression texts in the tree. Short names
            // in those texts resolve through this list, such as JArray in the tableauPersonne
            // variable and the item lookups on it. Removing an entry can break an expression that
            // relies on it.
            TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(new string[] {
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
                        "UiPath.Core",
                        "UiPath.Core.Activities",
                        "UiPath.Database",
                        "System.Reflection",
                        "System.Linq.Expressions",
                        "System.Runtime.Serialization",
                        "System.Dynamic",
                        "System.ComponentModel",
                        "System.Collections.Specialized"}));
            // Assemblies that the expression environment may load types from when it resolves the
            // imported namespaces above. An import is only useful if the assembly that defines its
            // types appears here. For example, Newtonsoft.Json backs the Newtonsoft.Json.Linq
            // import, and UiPath.Database.Activities backs the query step.
            TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("Microsoft.VisualBasic")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("mscorlib")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("Newtonsoft.Json")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("PresentationCore")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("PresentationFramework")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Activities")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Collections")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.ComponentModel")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.ComponentModel.Primitives")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.ComponentModel.TypeConverter")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Core")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Data")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Data.Common")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Drawing")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Linq")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.ObjectModel")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Private.CoreLib")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.ServiceModel")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Xaml")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Xml")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Xml.Linq")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("UiPath.Database")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("UiPath.Database.Activities")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("UiPath.System.Activities")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("UiPath.Web.Activities")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("UiPath.Workflow")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("WindowsBase")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("UiPath.Studio.Constants")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Reflection.DispatchProxy")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Reflection.TypeExtensions")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Reflection.Metadata")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Memory.Data")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Console")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Security.Permissions")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Configuration.ConfigurationManager")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Memory")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Private.Uri")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Private.ServiceModel")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Collections.NonGeneric")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Linq.Expressions")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Private.DataContractSerialization")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Runtime.Serialization.Formatters")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Runtime.Serialization.Primitives")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.ComponentModel.EventBasedAsync")},
                        new System.Activities.Expressions.AssemblyReference() {AssemblyName = new AssemblyName("System.Collections.Specialized")},}));
            // Activity.Implementation is a Func<Activity>, so the runtime calls GetImplementation
            // whenever it needs the body. Each call builds a new tree and a new IdRefDictionary,
            // so no activity instances are shared between builds.
            this.Implementation = () => this.GetImplementation();
            // Registers an Expressions.Main_Expressions instance, bound to this activity, as the
            // root for compiled expressions. The VisualBasicValue and VisualBasicReference texts
            // in the tree are then evaluated through that object instead of being compiled when
            // the workflow runs.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Expressions.Main_Expressions(this));
        }
        /// <summary>
        /// Looks up resources under the base name "ZalraVik.Main" in this class's own assembly. It
        /// supplies the expression texts keyed "rv42" and "rv44", read each time GetImplementation
        /// runs. ResourceManager.GetString returns null for a key it cannot find, so renaming a key
        /// without updating the resource set leaves that expression without text.
        /// </summary>
        System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("ZalraVik.Main", typeof(Main).Assembly);

        /// <summary>
        /// Builds the root Sequence. Its nine variables are shared by every child step, and the
        /// steps run strictly in the listed order. The form fills fluxJSON, the first message box
        /// echoes it, and the deserializer turns it into tableauPersonne. An inner Sequence copies
        /// six fields into string variables, and a second message box uses the resource text rv42.
        /// An Assign sets requeteSQL from rv44, ExecuteQuery runs it with the six fields as
        /// parameters, and a last message box confirms. Each later step reads values that earlier
        /// steps wrote, so reordering them makes a step read an unset variable.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Resets the node map from the constructor map on every build. Init calls
            // Dictionary.Add, which throws on a key already present, so the copy gives each call
            // its own map. Nodes from an earlier build are never carried over.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Receives the raw string returned by the form. It is read twice, by the first message
            // box and by the deserializer, and is not changed afterwards.
            Variable<String> variable_fluxJSON = new Variable<String> { Name = "fluxJSON" };
            // Set from the "nom" member of the first array element and passed as the query
            // parameter "nom". The other five string variables below follow the same pattern with
            // their own member names.
            Variable<String> variable_nom = new Variable<String> { Name = "nom" };
            Variable<String> variable_prenom = new Variable<String> { Name = "prenom" };
            // Kept as a string even though it holds an age. It is copied with ToString from the
            // JSON token and passed to the query as a string parameter, so any number conversion
            // is left to the database side.
            Variable<String> variable_age = new Variable<String> { Name = "age" };
            // Set from the "genre" member of the first element and passed as the "genre"
            // parameter. Its Assign carries a display name about another field, but the expression
            // reads "genre".
            Variable<String> variable_genre = new Variable<String> { Name = "genre" };
            // Holds the parsed array. Only element 0 is read, so any further elements are ignored.
            // An empty array makes the index lookup in the first Assign fail, which stops the
            // sequence before any query runs.
            Variable<JArray> variable_tableauPersonne = new Variable<JArray> { Name = "tableauPersonne" };
            // Copied with ToString from the "sport_favori" member. If that member is absent, the
            // lookup yields Nothing and the ToString call fails at run time.
            Variable<String> variable_sport_favori = new Variable<String> { Name = "sport_favori" };
            // ToString on a Newtonsoft token flattens whatever the member holds. For example, a
            // JSON string "foot" becomes foot without quotes, while a JSON array ["foot","judo"]
            // becomes its indented JSON text, line breaks included, and that text is what reaches
            // the query.
            Variable<String> variable_sports_pratiques = new Variable<String> { Name = "sports_pratiques" };
            // Holds the statement text taken from resource rv44 by the Assign just before
            // ExecuteQuery. The query reads it only through this variable. The ODBC provider binds
            // parameters by position rather than by name, so the markers in this text and the
            // order of the six Parameters entries must agree.
            Variable<String> variable_requeteSQL = new Variable<String> { Name = "requeteSQL" };
            // Each node is wrapped in Init with an id string before it is placed in its parent,
            // and the cast restores the node's type after Init returns object. Steps run one after
            // another. ExecuteQuery sets no DataTable, so no result is kept. The final message box
            // is reached only after the query step completes.
            return (Sequence)this.Init(new Sequence
            {
                Variables = { variable_fluxJSON, variable_nom, variable_prenom, variable_age, variable_genre, variable_tableauPersonne, variable_sport_favori, variable_sports_pratiques, variable_requeteSQL },
                Activities =
                {
                    (CustomInput)this.Init(new CustomInput
                    {
                        URI = new InArgument<string>
                        {
                            Expression = new Literal<string>
                            {
                                Value = "formulaire_mysql.html"
, DisplayName = "Literal<String>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        Result = new OutArgument<string>
                        {
                            Expression = new VisualBasicReference<string>
                            {
                                ExpressionText = "fluxJSON"
, DisplayName = "VisualBasicReference<String>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        Width = null,
                        Height = null,
                        TopMost = new InArgument<bool>
                        {
                            Expression = new Literal<bool>
                            {
                                Value = true
, DisplayName = "Literal<Boolean>"
                            }
                            , EvaluationOrder = -1
                        }
                        , DisplayName = "Chargement du formulaire HTML"
                    }, "CustomInput_1")
,
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox
                    {
                        Text = new InArgument<object>((new VisualBasicValue<object> { ExpressionText = "\"Flux JSON : \" + fluxJSON" })),
                        AutoCloseAfter = new InArgument<TimeSpan>
                        {
                            Expression = new Literal<TimeSpan>
                            {
                                Value = (TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")
, DisplayName = "Literal<TimeSpan>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        Buttons = new InArgument<UiPath.Core.Activities.ButtonOptions>
                        {
                            Expression = new Literal<UiPath.Core.Activities.ButtonOptions>
                            {
                                Value = UiPath.Core.Activities.ButtonOptions.Ok
, DisplayName = "Literal<ButtonOptions>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        Caption = null,
                        TopMost = new InArgument<bool>
                        {
                            Expression = new Literal<bool>
                            {
                                Value = true
, DisplayName = "Literal<Boolean>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        ChosenButton = null, DisplayName = "Affichage des 6 champs sous forme d'un flux CSV"
                    }, "MessageBox_2")
,
                    (DeserializeJsonArray)this.Init(new DeserializeJsonArray
                    {
                        JsonString = new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "fluxJSON" })), 
                        JsonArray = new OutArgument<JArray>
                        {
                            Expression = new VisualBasicReference<JArray>
                            {
                                ExpressionText = "tableauPersonne"
, DisplayName = "VisualBasicReference<JArray>"
                            }
                            , EvaluationOrder = -1
                        }
                        , DisplayName = "Désérialisation du flux JSON"
                    }, "DeserializeJsonArray_1")
,
                    (Sequence)this.Init(new Sequence
                    {
                        Activities =
                        {
                            (Assign)this.Init(new Assign
                            {
                                To = new OutArgument<string>
                                {
                                    Expression = new VisualBasicReference<string>
                                    {
                                        ExpressionText = "nom"
, DisplayName = "VisualBasicReference<String>"
                                    }
                                    , EvaluationOrder = -1
                                }
,
                                Value = new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "tableauPersonne(0)(\"nom\").ToString" }))
, DisplayName = "Récupération du champ nom"
                            }, "Assign_4")
,
                            (Assign)this.Init(new Assign
                            {
                                To = new OutArgument<string>
                                {
                                    Expression = new VisualBasicReference<string>
                                    {
                                        ExpressionText = "prenom"
, DisplayName = "VisualBasicReference<String>"
                                    }
                                    , EvaluationOrder = -1
                                }
,
                                Value = new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "tableauPersonne(0)(\"prenom\").ToString" }))
, DisplayName = "Récupération du champ prenom"
                            }, "Assign_2")
,
                            (Assign)this.Init(new Assign
                            {
                                To = new OutArgument<string>
                                {
                                    Expression = new VisualBasicReference<string>
                                    {
                                        ExpressionText = "age"
, DisplayName = "VisualBasicReference<String>"
                                    }
                                    , EvaluationOrder = -1
                                }
,
                                Value = new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "tableauPersonne(0)(\"age\").ToString" }))
, DisplayName = "Récupération du champ age"
                            }, "Assign_3")
,
                            (Assign)this.Init(new Assign
                            {
                                To = new OutArgument<string>
                                {
                                    Expression = new VisualBasicReference<string>
                                    {
                                        ExpressionText = "genre"
, DisplayName = "VisualBasicReference<String>"
                                    }
                                    , EvaluationOrder = -1
                                }
,
                                Value = new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "tableauPersonne(0)(\"genre\").ToString" }))
, DisplayName = "Récupération du champ sexe"
                            }, "Assign_5")
,
                            (Assign)this.Init(new Assign
                            {
                                To = new OutArgument<string>
                                {
                                    Expression = new VisualBasicReference<string>
                                    {
                                        ExpressionText = "sport_favori"
, DisplayName = "VisualBasicReference<String>"
                                    }
                                    , EvaluationOrder = -1
                                }
,
                                Value = new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "tableauPersonne(0)(\"sport_favori\").ToString" }))
, DisplayName = "Récupération du champ sport_favori"
                            }, "Assign_6")
,
                            (Assign)this.Init(new Assign
                            {
                                To = new OutArgument<string>
                                {
                                    Expression = new VisualBasicReference<string>
                                    {
                                        ExpressionText = "sports_pratiques"
, DisplayName = "VisualBasicReference<String>"
                                    }
                                    , EvaluationOrder = -1
                                }
,
                                Value = new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "tableauPersonne(0)(\"sports_pratiques\").ToString" }))
, DisplayName = "Récupération du champ sports_pratiques"
                            }, "Assign_7")
                        }
, DisplayName = "Récupération des champs"
                    }, "Sequence_2")
,
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox
                    {
                        Text = new InArgument<object>((new VisualBasicValue<object> { ExpressionText = _rm.GetString("rv42") })),
                        AutoCloseAfter = new InArgument<TimeSpan>
                        {
                            Expression = new Literal<TimeSpan>
                            {
                                Value = (TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")
, DisplayName = "Literal<TimeSpan>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        Buttons = new InArgument<UiPath.Core.Activities.ButtonOptions>
                        {
                            Expression = new Literal<UiPath.Core.Activities.ButtonOptions>
                            {
                                Value = UiPath.Core.Activities.ButtonOptions.Ok
, DisplayName = "Literal<ButtonOptions>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        Caption = null,
                        TopMost = new InArgument<bool>
                        {
                            Expression = new Literal<bool>
                            {
                                Value = true
, DisplayName = "Literal<Boolean>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        ChosenButton = null, DisplayName = "Affichage de contrôle des champs"
                    }, "MessageBox_3")
,
                    (Assign)this.Init(new Assign
                    {
                        To = new OutArgument<string>
                        {
                            Expression = new VisualBasicReference<string>
                            {
                                ExpressionText = "requeteSQL"
, DisplayName = "VisualBasicReference<String>"
                            }
                            , EvaluationOrder = -1
                        }
,
                        Value = new InArgument<string>((new VisualBasicValue<string> { ExpressionText = _rm.GetString("rv44") }))
, DisplayName = "Définition de la requête SQL"
                    }, "Assign_8")
,
                    (ExecuteQuery)this.Init(new ExecuteQuery
                    {
                        Sql = new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "requeteSQL" })),
                        ProviderName = new InArgument<string>
                        {
                            Expression = new Literal<string>
                            {
                                Value = "System.Data.Odbc"
, DisplayName = "Literal<String>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        ConnectionString = new InArgument<string>
                        {
                            Expression = new Literal<string>
                            {
                                Value = "Dsn=UIPATH_MYSQL"
, DisplayName = "Literal<String>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        ConnectionSecureString = null,
                        ExistingDbConnection = null,
                        CommandType = System.Data.CommandType.Text,
                        DataTable = null,
                        Parameters = new System.Collections.Generic.Dictionary<string, Argument>
                        {
                            { "nom", new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "nom" })) },
                            { "prenom", new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "prenom" })) },
                            { "age", new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "age" })) },
                            { "genre", new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "genre" })) },
                            { "sport_favori", new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "sport_favori" })) },
                            { "sports_pratiques", new InArgument<string>((new VisualBasicValue<string> { ExpressionText = "sports_pratiques" })) },
                        },
                        ContinueOnError = null,
                        TimeoutMS = null, DisplayName = "Connexion à la BDD et exécution requête SQL"
                    }, "ExecuteQuery_1")
,
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox
                    {
                        Text = new InArgument<object>((new VisualBasicValue<object> { ExpressionText = "\"Ajout enregistrement réalisé\"" })),
                        AutoCloseAfter = new InArgument<TimeSpan>
                        {
                            Expression = new Literal<TimeSpan>
                            {
                                Value = (TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")
, DisplayName = "Literal<TimeSpan>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        Buttons = new InArgument<UiPath.Core.Activities.ButtonOptions>
                        {
                            Expression = new Literal<UiPath.Core.Activities.ButtonOptions>
                            {
                                Value = UiPath.Core.Activities.ButtonOptions.Ok
, DisplayName = "Literal<ButtonOptions>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        Caption = null,
                        TopMost = new InArgument<bool>
                        {
                            Expression = new Literal<bool>
                            {
                                Value = true
, DisplayName = "Literal<Boolean>"
                            }
                            , EvaluationOrder = -1
                        }
                        ,
                        ChosenButton = null, DisplayName = "Affichage d'un message de fin de traitement"
                    }, "MessageBox_4")
                }
, DisplayName = "Formulaire de saisie"
            }, "Sequence_1");
        }

    
        ////
        ////<summary>
        ////A dictionary that maps an Object (key) in All Workflows , to
        ////the idRef of an activity which is a child of the Constructor
        /////// </summary>
        internal System.Collections.Generic.Dictionary<object,string> ConstructorIdRefDictionary{get;set;}
                
        /// <summary>
        /// Records a node built in the constructor under its id string and returns the same node,
        /// so the call can sit inline in an object initializer. Entries made here are the starting
        /// contents that GetImplementation copies into IdRefDictionary on each build.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Keyed by the node object, not by the id string. Adding the same node twice throws,
            // while two different nodes may share one id.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // Returns the argument unchanged, so callers cast the result back to the node's own
            // type.
            return node;
        }
    
        ////
        ////<summary>
        ////A dictionary that maps an Object (key) to 
        ////an idRef of an activity
        ////created inside the GetImplementation method
        ////</summary>
        internal System.Collections.Generic.Dictionary<object,string> IdRefDictionary{get;set;}
    
    /// <summary>
    /// Records a node created in GetImplementation under its id string, such as "Assign_4" or
    /// "ExecuteQuery_1", and returns it for inline use. It relies on IdRefDictionary having been
    /// reassigned at the start of GetImplementation. Calling it before that first assignment would
    /// dereference a null property.
    /// </summary>
    private object Init(object node, string idRef)
        {
            // Throws if the same node object is registered twice in one build. Id strings are not
            // checked for uniqueness, because the dictionary keys on the node.
            this.IdRefDictionary.Add(node, idRef);
            // Returns the node itself, not a copy, so the tree and the map refer to the same
            // instances.
            return node;
        }
    }
}
