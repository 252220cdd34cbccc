/*
 * Builds a workflow activity whose body is created on demand. The body fills four string variables
 * from resource-held expressions, shows four message boxes, and then opens an isolated x64 Python
 * scope. Inside that scope it loads Operations.py, calls its addition function with 2 and 3,
 * converts the result to an integer and displays it. The constructor sets the namespace imports,
 * the assembly references and a compiled-expression root, then hands InitializeComponents to the
 * runtime as the factory for the implementation. Each node built there passes through Init, which
 * records it with a string id in IdRefDictionary; that dictionary is seeded from
 * ConstructorIdRefDictionary.
 */
using System.Activities;
using System.Activities.Expressions;
using System.Collections.Generic;
using UiPath.Core;
#line hidden
namespace NorriTix
{
    /// <summary>
    /// These System.ComponentModel attributes only affect how the activity is listed in a designer
    /// under the "NorriTix" category; they have no effect at run time.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("NorriTix")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Looks up resource entries by base name "NorriTix.Main" in this assembly.
        /// InitializeComponents uses it to fetch the keyed texts (rv14, rv16 and others), which
        /// become expression texts, a literal value or a display name. ResourceManager.GetString
        /// resolves each key against the current UI culture and returns null for a key it cannot
        /// find. As a field initializer, it exists before the constructor body runs, so it is ready
        /// whenever the runtime later calls the implementation factory.
        /// </summary>
        System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("NorriTix.Main", typeof(NorriTix.Main).Assembly);
        /// <summary>
        /// The constructor only configures metadata and registers the factory; no workflow nodes
        /// are built here. The order matters: the constructor dictionary must exist before anything
        /// can record into it through InitFromConstructor.
        /// </summary>
        public Main()
        {
            // Created first, and empty, so that InitFromConstructor can add entries.
            // InitializeComponents later copies it, so anything recorded here appears in every
            // tree the factory builds.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports let the Visual Basic expression texts name types such as PythonObject
            // without qualifying them. Removing one could make an expression that uses a type from
            // that namespace fail to resolve.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[]
            {
                "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation",
                "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System",
                "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data",
                "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml",
                "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup",
                "GlobalVariablesNamespace", "GlobalConstantsNamespace", "UiPath.Python", "UiPath.Python.Activities",
                "UiPath.Shared.Activities", "System.Reflection", "System.Linq.Expressions", "System.Runtime.Serialization",
                "System.Numerics"
            });
            // Simple assembly names that the expressions may be resolved against. Because each
            // entry carries no version or culture, the runtime binds to whatever assembly of that
            // name it can load.
            string[] referencedAssemblies = new string[]
            {
                "Microsoft.VisualBasic", "mscorlib", "PresentationCore", "PresentationFramework", "System", "System.Activities",
                "System.ComponentModel.TypeConverter", "System.Core", "System.Data", "System.Data.Common",
                "System.Data.DataSetExtensions", "System.Drawing", "System.Drawing.Common", "System.Drawing.Primitives",
                "System.Linq", "System.Net.Mail", "System.ObjectModel", "System.Private.CoreLib", "System.Xaml", "System.Xml",
                "System.Xml.Linq", "UiPath.System.Activities", "WindowsBase", "UiPath.Studio.Constants", "UiPath.Python",
                "UiPath.Python.Activities", "System.Reflection.DispatchProxy", "System.Reflection.TypeExtensions",
                "System.Reflection.Metadata", "System.Console", "System.Configuration.ConfigurationManager",
                "System.Security.Permissions", "System.ComponentModel", "System.Memory", "System.Private.Uri",
                "System.Private.ServiceModel", "System.Collections", "System.Collections.NonGeneric", "System.Linq.Expressions",
                "System.Runtime.Serialization.Formatters", "System.Private.DataContractSerialization",
                "System.Runtime.Serialization.Primitives", "System.Runtime.Numerics", "UiPath.System.Activities.ViewModels",
                "UiPath.System.Activities.Design"
            };
            // Array.ConvertAll wraps each name in an AssemblyReference, producing one reference
            // per entry in the same order. An entry that is not a valid assembly name would make
            // the AssemblyName constructor throw here, during construction.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, System.Array.ConvertAll(referencedAssemblies, name => new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName(name) }));
            // Assigns the method group without calling it. The runtime invokes
            // InitializeComponents when it needs this activity's body, so IdRefDictionary stays
            // null until then.
            this.Implementation = this.InitializeComponents;
            // Registers Namespace_cob93eb5qx.Main_Expressions, constructed with this activity, as
            // the compiled-expression root. The VisualBasicValue and VisualBasicReference texts
            // can then be evaluated from that root instead of being compiled at run time. The
            // namespaces and references set above must agree with the expressions it serves.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_cob93eb5qx.Main_Expressions(this));
        }
        /// <summary>
        /// Returns a fresh root Sequence on every call, so no node is shared between two built
        /// trees. Order is significant. MultipleAssign fills environnementPython312 and
        /// librairiePython312, which the Python scope's Path and LibraryPath expressions then read.
        /// LoadScript must come before InvokeMethod, because Operations holds no object until the
        /// script is loaded. InvokeMethod passes "new Object() {2,3}", two boxed Integers, and
        /// stores the reply in resultatPython. GetObject of Int32 then converts that reply into
        /// somme. If addition returns 5, somme is 5 and the last box reads "Somme : 5".
        /// </summary>
        private System.Activities.Activity InitializeComponents()
        {
            // Must run before the Sequence below is constructed, because every nested Init call
            // inside its initializer adds to this dictionary. Copying the constructor dictionary,
            // rather than reusing it, keeps per-build entries out of it. It also means each call
            // of this method starts from only the constructor-time entries.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            System.Activities.Statements.Sequence _ = new System.Activities.Statements.Sequence() 
            { 
                Variables = 
                {
                    new Variable<string>
                    {
                        // The seven variables are scoped to the root Sequence, so every nested
                        // activity, including the Python scope body, can reach them. Expressions
                        // refer to them only by text, for example "environnementPython312",
                        // "Operations" and "somme". Renaming one therefore means changing every
                        // ExpressionText or expression string that names it. The ones held in
                        // resources cannot be checked from here.
                        Name = "cheminProcessusUiPath",
                        Modifiers = System.Activities.VariableModifiers.None
                    },
                    new Variable<string>
                    {
                        Name = "racineApplicationsLocales",
                        Modifiers = System.Activities.VariableModifiers.None
                    },
                    new Variable<string>
                    {
                        Name = "librairiePython312",
                        Modifiers = System.Activities.VariableModifiers.None
                    },
                    new Variable<string>
                    {
                        Name = "environnementPython312",
                        Modifiers = System.Activities.VariableModifiers.None
                    },
                    new Variable<UiPath.Python.PythonObject>
                    {
                        Name = "resultatPython",
                        Modifiers = System.Activities.VariableModifiers.None
                    },
                    new Variable<UiPath.Python.PythonObject>
                    {
                        Name = "Operations",
                        Modifiers = System.Activities.VariableModifiers.None
                    },
                    new Variable<int>
                    {
                        Name = "somme",
                        Modifiers = System.Activities.VariableModifiers.None
                    }
                },
                Activities = 
                {
                    (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MultipleAssign
                    {
                        AssignOperations = new System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation>
                        {
                            (UiPath.Core.Activities.AssignOperation)this.Init(new UiPath.Core.Activities.AssignOperation
                            {
                                Value = new InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv14"))),
                                To = new System.Activities.OutArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>
                                {
                                    ExpressionText = "racineApplicationsLocales",
                                    Result = null,
                                    DisplayName = "VisualBasicReference<String>"
                                }),
                                DisplayName = null
                            }, "AssignOperation_1"),
                            (UiPath.Core.Activities.AssignOperation)this.Init(new UiPath.Core.Activities.AssignOperation
                            {
                                Value = new InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv16"))),
                                To = new System.Activities.OutArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>
                                {
                                    ExpressionText = "environnementPython312",
                                    Result = null,
                                    DisplayName = "VisualBasicReference<String>"
                                }),
                                DisplayName = null
                            }, "AssignOperation_2"),
                            (UiPath.Core.Activities.AssignOperation)this.Init(new UiPath.Core.Activities.AssignOperation
                            {
                                Value = new InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv17"))),
                                To = new System.Activities.OutArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>
                                {
                                    ExpressionText = "librairiePython312",
                                    Result = null,
                                    DisplayName = "VisualBasicReference<String>"
                                }),
                                DisplayName = null
                            }, "AssignOperation_3"),
                            (UiPath.Core.Activities.AssignOperation)this.Init(new UiPath.Core.Activities.AssignOperation
                            {
                                Value = new System.Activities.InArgument<System.String>()
                                {
                                    Expression = new Literal<System.String>
                                    {
                                        Value = _rm.GetString("rv18"),
                                        Result = null,
                                        DisplayName = "Literal<String>"
                                    }
                                },
                                To = new System.Activities.OutArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>
                                {
                                    ExpressionText = "cheminProcessusUiPath",
                                    Result = null,
                                    DisplayName = "VisualBasicReference<String>"
                                }),
                                DisplayName = null
                            }, "AssignOperation_4"),
                        },
                        DisplayName = _rm.GetString("rv20")
                    }, "MultipleAssign_1"),
                    (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox
                    {
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                        {
                            Expression = new Literal<System.TimeSpan>
                            {
                                Value = System.TimeSpan.Zero,
                                Result = null,
                                DisplayName = "Literal<TimeSpan>"
                            }
                        },
                        Buttons = null,
                        Caption = null,
                        Text = new InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv21"))),
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = "Affichage du chemin vers les applications locales"
                    }, "MessageBox_2"),
                    (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox
                    {
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                        {
                            Expression = new Literal<System.TimeSpan>
                            {
                                Value = System.TimeSpan.Zero,
                                Result = null,
                                DisplayName = "Literal<TimeSpan>"
                            }
                        },
                        Buttons = null,
                        Caption = null,
                        Text = new InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv24"))),
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = "Affichage chemin env. Python 3.12"
                    }, "MessageBox_3"),
                    (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox
                    {
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                        {
                            Expression = new Literal<System.TimeSpan>
                            {
                                Value = System.TimeSpan.Zero,
                                Result = null,
                                DisplayName = "Literal<TimeSpan>"
                            }
                        },
                        Buttons = null,
                        Caption = null,
                        Text = new InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv26"))),
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = "Affichage chemin librairie Python"
                    }, "MessageBox_4"),
                    (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox
                    {
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                        {
                            Expression = new Literal<System.TimeSpan>
                            {
                                Value = System.TimeSpan.Zero,
                                Result = null,
                                DisplayName = "Literal<TimeSpan>"
                            }
                        },
                        Buttons = null,
                        Caption = null,
                        Text = new InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv28"))),
                        TopMost = null,
                        ChosenButton = null,
                        DisplayName = "Affichage du chemin du script Python"
                    }, "MessageBox_5"),
                    (System.Activities.Activity)this.Init(new UiPath.Python.Activities.PythonScope
                    {
                        Version = UiPath.Python.Version.Auto,
                        Path = new InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("environnementPython312")),
                        LibraryPath = new InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("librairiePython312")),
                        TargetPlatform = UiPath.Python.TargetPlatform.x64,
                        WorkingFolder = null,
                        OperationTimeout = null,
                        Body = new System.Activities.ActivityAction<System.Object>
                        {
                            Argument = new DelegateInArgument<System.Object>
                            {
                                Name = "PythonEngineSessionProperty"
                            },
                            DisplayName = "ActivityAction`1",
                            Handler = (System.Activities.Activity)this.Init(new System.Activities.Statements.Sequence
                            {
                                Activities = 
                                {
                                    (System.Activities.Activity)this.Init(new UiPath.Python.Activities.LoadScript
                                    {
                                        ScriptFile = new System.Activities.InArgument<System.String>()
                                        {
                                            Expression = new Literal<System.String>
                                            {
                                                Value = "Operations.py",
                                                Result = null,
                                                DisplayName = "Literal<String>"
                                            }
                                        },
                                        Code = null,
                                        Result = new System.Activities.OutArgument<UiPath.Python.PythonObject>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject>
                                        {
                                            ExpressionText = "Operations",
                                            Result = null,
                                            DisplayName = "VisualBasicReference<PythonObject>"
                                        }),
                                        DisplayName = "Chargement du script Python"
                                    }, "LoadScript_1"),
                                    (System.Activities.Activity)this.Init(new UiPath.Python.Activities.InvokeMethod
                                    {
                                        Instance = new InArgument<UiPath.Python.PythonObject>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject>("Operations")),
                                        Name = new System.Activities.InArgument<string>()
                                        {
                                            Expression = new Literal<System.String>
                                            {
                                                Value = "addition",
                                                Result = null,
                                                DisplayName = "Literal<String>"
                                            }
                                        },
                                        Parameters = new InArgument<System.Collections.Generic.IEnumerable<object>>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.Generic.IEnumerable<object>>("new Object() {2,3}")),
                                        Result = new System.Activities.OutArgument<UiPath.Python.PythonObject>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject>
                                        {
                                            ExpressionText = "resultatPython",
                                            Result = null,
                                            DisplayName = "VisualBasicReference<PythonObject>"
                                        }),
                                        DisplayName = "Appel de la méthode addition du script"
                                    }, "InvokeMethod_1"),
                                    (System.Activities.Activity)this.Init(new UiPath.Python.Activities.GetObject<System.Int32>
                                    {
                                        PythonObject = new InArgument<UiPath.Python.PythonObject>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject>("resultatPython")),
                                        Result = new System.Activities.OutArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>
                                        {
                                            ExpressionText = "somme",
                                            Result = null,
                                            DisplayName = "VisualBasicReference<Int32>"
                                        }),
                                        DisplayName = "Get Python Object"
                                    }, "GetObject`1_2"),
                                    (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox
                                    {
                                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
                                        {
                                            Expression = new Literal<System.TimeSpan>
                                            {
                                                Value = System.TimeSpan.Zero,
                                                Result = null,
                                                DisplayName = "Literal<TimeSpan>"
                                            }
                                        },
                                        Buttons = null,
                                        Caption = null,
                                        Text = new InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"Somme : \" + somme.ToString")),
                                        TopMost = null,
                                        ChosenButton = null,
                                        DisplayName = "Affichage de la somme"
                                    }, "MessageBox_1")
                                },
                                DisplayName = "Traitement"
                            }, "Sequence_3")
                        },
                        ShowConsole = false,
                        DisplayName = "Python Scope",
                        Isolated = true
                    }, "PythonScope_1"),
                },
                DisplayName = "Main Sequence"
            };
            // Registers the root last. The initializer above has already run the inner Init calls,
            // so children such as "MultipleAssign_1" and "PythonScope_1" are recorded before
            // "Sequence_1". The returned node is what the runtime uses as this activity's body.
            return (System.Activities.Activity)this.Init(_, "Sequence_1");
        }
        /// <summary>
        /// Holds node-to-id pairs recorded during construction, and serves as the seed for
        /// IdRefDictionary on each build. It is internal and settable, so other code in the
        /// assembly can read or replace it between builds.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Pass-through recorder for nodes created in the constructor. It returns its argument, so
        /// it can wrap an expression inline, and the node is stored as the key with the id as the
        /// value.
        /// </summary>
        object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node is recorded twice. A node
            // may therefore pass through here only once per activity instance.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;// returns node
        }
        /// <summary>
        /// Maps each node of the most recently built tree to its id, such as "AssignOperation_3" or
        /// "GetObject`1_2". It is reassigned on every call to InitializeComponents, so it reflects
        /// only the latest build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Called inline around every node in InitializeComponents. Returning the argument
        /// unchanged lets it sit inside object initializers and collection initializers without
        /// altering the tree.
        /// </summary>
        object Init(object node, string idRef)
        {
            // Fails with NullReferenceException if called before InitializeComponents assigns
            // IdRefDictionary. It throws ArgumentException if the same node object is passed twice
            // within one build. Different nodes may share an id string, since only the keys must
            // be unique.
            this.IdRefDictionary.Add(node, idRef);
            return node;// returns the same node in parameter
        }
    }
}
#line default
