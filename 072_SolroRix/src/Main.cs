/*
 * Builds a UiPath workflow as an activity tree that shows a list of paths, then runs a Python
 * script and shows the text it returns. The constructor only sets up expression namespaces,
 * assembly references and the compiled-expression root, and points Implementation at
 * GetImplementation, which builds the tree when called. In that tree, an outer sequence owns every
 * workflow variable. Its first child assigns path strings, taken from embedded resources, and
 * displays them. Its second child is a Python scope whose body loads HelloWorld.py, calls its
 * HelloWorld function, turns the result into a string and displays it. Every node is passed
 * through Init, which records it with an id string in IdRefDictionary.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Collections.Generic;
using UiPath.Python.Activities;
using UiPath.Core.Activities;
using UiPath.Core;
using UiPath.Python;
using System.ComponentModel;
using Microsoft.VisualBasic.Activities;

namespace SolroRix
{
    /// <summary>
    /// Browsable(true) and Category("SolroRix") are standard System.ComponentModel attributes that
    /// expose this activity to designers and place it under the SolroRix category.
    /// </summary>
    [Browsable(true)]
    [Category("SolroRix")]
    public class Main : Activity
    {
        /// <summary>
        /// The base name "SolroRix.Main" must match the embedded resource name in this assembly.
        /// GetString returns null for a key that is missing, and that null would then become the
        /// expression text or value.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("SolroRix.Main", typeof(Main).Assembly);

        /// <summary>
        /// Nothing runs here; the activity tree is built only when the runtime calls the
        /// Implementation delegate.
        /// </summary>
        public Main()
        {
            // Must exist before GetImplementation runs, because that method copies it, and the
            // Dictionary copy constructor throws ArgumentNullException on a null source.
            ConstructorIdRefDictionary = new Dictionary<object, string>();
            // These imports are the context for the Visual Basic expression texts used in the
            // tree, such as "listeChemins" or "cheminScriptPython & \"/HelloWorld.py\"". They must
            // also cover whatever the resource strings contain, since those become expression text
            // too.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] { "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation", "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "UiPath.Python", "UiPath.Python.Activities", "UiPath.Shared.Activities", "System.Reflection", "System.Linq.Expressions", "System.Runtime.Serialization", "System.Numerics" });
            // Assembly references paired with the imports above; the types used by the
            // expressions, such as PythonObject, must resolve through this list.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new[] { new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Python") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Python.Activities") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.IO.FileSystem.Watcher") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.IO.Packaging") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.IO.FileSystem.AccessControl") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.IO.FileSystem.DriveInfo") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.CodeDom") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core") } });
            // Only the method group is stored here. Each time the runtime invokes it, a completely
            // new tree and a new IdRefDictionary are built.
            Implementation = GetImplementation;
            // Registers the object that supplies the compiled expression bodies for this
            // implementation; it is set in the constructor, so it is in place before any tree is
            // built.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_sv9c824xai.Main_Expressions(this));
        }

        /// <summary>
        /// Returns the root Sequence. References are created first and attached to arguments
        /// afterwards. The Python action's Handler is filled in before the root is built, because
        /// the PythonScope takes the finished action as its Body.
        /// </summary>
        private Activity GetImplementation()
        {
            // Starts each build with the constructor's entries and a fresh dictionary. Init uses
            // Add, which throws ArgumentException if the same node object is passed twice within
            // one build.
            this.IdRefDictionary = new Dictionary<object, string>(ConstructorIdRefDictionary);
            // Each Name here is the identifier that the VisualBasicReference and VisualBasicValue
            // texts below refer to. Renaming a variable without changing those strings leaves them
            // pointing at nothing.
            var var_VisualBasicReferenceString_e531e00e = new Variable<System.String>
            {
                Name = "listeChemins",
                Modifiers = VariableModifiers.None
            };
            // Receives the first MultipleAssign value; no expression shown in this method reads it
            // by name, so any use comes through the resource expression texts.
            var var_VisualBasicReferenceString_2af1a958 = new Variable<System.String>
            {
                Name = "racineApplicationsLocales",
                Modifiers = VariableModifiers.None
            };
            // Feeds PythonScope.LibraryPath through the expression "librairiePython312".
            var var_VisualBasicReferenceString_d033d797 = new Variable<System.String>
            {
                Name = "librairiePython312",
                Modifiers = VariableModifiers.None
            };
            // Feeds PythonScope.Path through the expression "environnementPython312".
            var var_VisualBasicReferenceString_a677a10f = new Variable<System.String>
            {
                Name = "environnementPython312",
                Modifiers = VariableModifiers.None
            };
            // Holds the raw return value of the script's HelloWorld call, before GetObject turns
            // it into a String.
            var var_VisualBasicReferencePythonObject_4f6b04a4 = new Variable<UiPath.Python.PythonObject>
            {
                Name = "resultatPython",
                Modifiers = VariableModifiers.None
            };
            // Holds the loaded script module. It shares the text "HelloWorld" with the method
            // name, but that name is passed separately as a string literal.
            var var_VisualBasicReferencePythonObject_eb74307f = new Variable<UiPath.Python.PythonObject>
            {
                Name = "HelloWorld",
                Modifiers = VariableModifiers.None
            };
            // Set by GetObject<String> from resultatPython, then concatenated into the final
            // message box text.
            var var_VisualBasicReferenceString_81118a2d = new Variable<System.String>
            {
                Name = "messageBienvenue",
                Modifiers = VariableModifiers.None
            };
            // Holds a folder. LoadScript appends "/HelloWorld.py", so a value of "C:\Scripts"
            // gives the file path "C:\Scripts/HelloWorld.py", with a forward slash.
            var var_VisualBasicReferenceString_1101d413 = new Variable<System.String>
            {
                Name = "cheminScriptPython",
                Modifiers = VariableModifiers.None
            };
            // Body run by the PythonScope. The handler sequence never reads the delegate argument;
            // it talks to the script only through the workflow variables.
            var delAct_PythonEngineSessionProperty_51cd7c77 = new ActivityAction<System.Object>
            {
                Argument = new DelegateInArgument<System.Object>
                {
                    Name = "PythonEngineSessionProperty"
                },
                DisplayName = "ActivityAction`1"
            };
            // Reference expressions used as OutArgument targets. Each one is attached to exactly
            // one argument, because a workflow activity can have only one parent in the tree.
            var var_VisualBasicReferencePythonObject_4f6b04a4enableRef = new VisualBasicReference<UiPath.Python.PythonObject>
            {
                ExpressionText = "resultatPython",
                Result = default,
                DisplayName = "VisualBasicReference<PythonObject>"
            };
            // Target of GetObject, so the converted string lands in messageBienvenue.
            var var_VisualBasicReferenceString_81118a2denableRef = new VisualBasicReference<System.String>
            {
                ExpressionText = "messageBienvenue",
                Result = default,
                DisplayName = "VisualBasicReference<String>"
            };
            // Target of LoadScript's Result, so the loaded module lands in the HelloWorld
            // variable.
            var var_VisualBasicReferencePythonObject_eb74307fenableRef = new VisualBasicReference<UiPath.Python.PythonObject>
            {
                ExpressionText = "HelloWorld",
                Result = default,
                DisplayName = "VisualBasicReference<PythonObject>"
            };
            // Target of the fourth AssignOperation, whose value is a literal string rather than an
            // expression.
            var var_VisualBasicReferenceString_1101d413enableRef = new VisualBasicReference<System.String>
            {
                ExpressionText = "cheminScriptPython",
                Result = default,
                DisplayName = "VisualBasicReference<String>"
            };
            // Target of the separate Assign that runs after the MultipleAssign.
            var var_VisualBasicReferenceString_e531e00eenableRef = new VisualBasicReference<System.String>
            {
                ExpressionText = "listeChemins",
                Result = default,
                DisplayName = "VisualBasicReference<String>"
            };
            // Target of the first AssignOperation, evaluated from resource text.
            var var_VisualBasicReferenceString_2af1a958enableRef = new VisualBasicReference<System.String>
            {
                ExpressionText = "racineApplicationsLocales",
                Result = default,
                DisplayName = "VisualBasicReference<String>"
            };
            // Target of the second AssignOperation; its value is read later by PythonScope.Path.
            var var_VisualBasicReferenceString_a677a10fenableRef = new VisualBasicReference<System.String>
            {
                ExpressionText = "environnementPython312",
                Result = default,
                DisplayName = "VisualBasicReference<String>"
            };
            // Target of the third AssignOperation; its value is read later by
            // PythonScope.LibraryPath.
            var var_VisualBasicReferenceString_d033d797enableRef = new VisualBasicReference<System.String>
            {
                ExpressionText = "librairiePython312",
                Result = default,
                DisplayName = "VisualBasicReference<String>"
            };
            // The invariant converter parses "00:00:00" to TimeSpan.Zero. Two identical literals
            // exist because each MessageBox needs its own expression object.
            var var_Literal_TimeSpan_4380d04e = new Literal<System.TimeSpan>
            {
                Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"),
                Result = default,
                DisplayName = "Literal<TimeSpan>"
            };
            // Same zero value for the path-list message box.
            var var_Literal_TimeSpan_4d70e1b6 = new Literal<System.TimeSpan>
            {
                Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"),
                Result = default,
                DisplayName = "Literal<TimeSpan>"
            };
            // The steps run in order, and each one reads what the previous one wrote: LoadScript
            // fills HelloWorld, InvokeMethod reads it and fills resultatPython, GetObject reads
            // that and fills messageBienvenue, and the MessageBox reads messageBienvenue. With
            // Parameters left at default, the function is called with no arguments. If it returns
            // "Bonjour", the box shows "Message : Bonjour", since VB "+" on two strings
            // concatenates them.
            delAct_PythonEngineSessionProperty_51cd7c77.Handler = (Activity)this.Init(new Sequence
            {
                Activities =
                {
                    (Activity)this.Init(new LoadScript
                    {
                        ScriptFile = new VisualBasicValue<System.String>("cheminScriptPython & \"/HelloWorld.py\""),
                        Result = new OutArgument<UiPath.Python.PythonObject>
                        {
                            Expression = var_VisualBasicReferencePythonObject_eb74307fenableRef,
                        },
                        DisplayName = "Chargement du script Python",
                    }, "LoadScript_1"),(Activity)this.Init(new UiPath.Python.Activities.InvokeMethod
                    {
                        Instance = new VisualBasicValue<UiPath.Python.PythonObject>("HelloWorld"),
                        Name = new InArgument<System.String>
                        {
                            Expression = new Literal<System.String>
                            {
                                Value = "HelloWorld",
                                Result = default,
                                DisplayName = "Literal<String>"
                            },
                        },
                        Parameters = default,
                        Result = new OutArgument<UiPath.Python.PythonObject>
                        {
                            Expression = var_VisualBasicReferencePythonObject_4f6b04a4enableRef,
                        },
                        DisplayName = "Appel de la méthode HelloWorld du script",
                    }, "InvokeMethod_2"),(Activity)this.Init(new GetObject<System.String>
                    {
                        PythonObject = new VisualBasicValue<UiPath.Python.PythonObject>("resultatPython"),
                        Result = new OutArgument<System.String>
                        {
                            Expression = var_VisualBasicReferenceString_81118a2denableRef,
                        },
                        DisplayName = "Get Python Object",
                    }, "GetObject`1_4"),(Activity)this.Init(new MessageBox
                    {
                        Text = new VisualBasicValue<System.Object>("\"Message : \" + messageBienvenue"),
                        AutoCloseAfter = new InArgument<System.TimeSpan>
                        {
                            Expression = var_Literal_TimeSpan_4380d04e,
                        },
                        DisplayName = "Affichage du message",
                    }, "MessageBox_8"),},
                DisplayName = "Traitement",
            }, "Sequence_3");
            // Variables are declared on the root, so values assigned in the first sequence stay
            // visible inside the PythonScope body. rv16, rv18 and rv19 are loaded as Visual Basic
            // expression text and evaluated at run time. rv20 is wrapped in a Literal, so its text
            // is assigned verbatim to cheminScriptPython. rv23 is also expression text, and
            // because it runs after the MultipleAssign, any of those variables it reads already
            // hold their values. rv27 is only a display name. The scope runs isolated, x64, with
            // no console, using the two path variables for Path and LibraryPath.
            return (Activity)this.Init(new Sequence
            {
                Variables = {var_VisualBasicReferenceString_e531e00e,var_VisualBasicReferenceString_2af1a958,var_VisualBasicReferenceString_d033d797,var_VisualBasicReferenceString_a677a10f,var_VisualBasicReferencePythonObject_4f6b04a4,var_VisualBasicReferencePythonObject_eb74307f,var_VisualBasicReferenceString_81118a2d,var_VisualBasicReferenceString_1101d413,},
                Activities =
                {
                    (Activity)this.Init(new Sequence
                    {
                        Activities =
                        {
                            (Activity)this.Init(new MultipleAssign
                            {
                                AssignOperations = new List<AssignOperation>
                                {
                                    (AssignOperation)this.Init(new AssignOperation
                                    {
                                        Value = new InArgument<System.String>(new VisualBasicValue<System.String>(_rm.GetString("rv16"))),
                                        To = new OutArgument<System.String>
                                        {
                                            Expression = var_VisualBasicReferenceString_2af1a958enableRef,
                                        },
                                        DisplayName = null,
                                    }, "AssignOperation_5"),
                                    (AssignOperation)this.Init(new AssignOperation
                                    {
                                        Value = new InArgument<System.String>(new VisualBasicValue<System.String>(_rm.GetString("rv18"))),
                                        To = new OutArgument<System.String>
                                        {
                                            Expression = var_VisualBasicReferenceString_a677a10fenableRef,
                                        },
                                        DisplayName = null,
                                    }, "AssignOperation_2"),
                                    (AssignOperation)this.Init(new AssignOperation
                                    {
                                        Value = new InArgument<System.String>(new VisualBasicValue<System.String>(_rm.GetString("rv19"))),
                                        To = new OutArgument<System.String>
                                        {
                                            Expression = var_VisualBasicReferenceString_d033d797enableRef,
                                        },
                                        DisplayName = null,
                                    }, "AssignOperation_3"),
                                    (AssignOperation)this.Init(new AssignOperation
                                    {
                                        Value = new InArgument<System.String>
                                        {
                                            Expression = new Literal<System.String>
                                            {
                                                Value = _rm.GetString("rv20"),
                                                Result = default,
                                                DisplayName = "Literal<String>"
                                            },
                                        },
                                        To = new OutArgument<System.String>
                                        {
                                            Expression = var_VisualBasicReferenceString_1101d413enableRef,
                                        },
                                        DisplayName = null,
                                    }, "AssignOperation_4"),
                                },
                                DisplayName = "Chemins",
                            }, "MultipleAssign_1"),(Activity)this.Init(new System.Activities.Statements.Assign
                            {
                                To = new OutArgument<System.String>
                                {
                                    Expression = var_VisualBasicReferenceString_e531e00eenableRef,
                                },
                                Value = new InArgument<System.String>(new VisualBasicValue<System.String>(_rm.GetString("rv23"))),
                                DisplayName = "Concaténation de la liste des chemins",
                            }, "Assign_1"),(Activity)this.Init(new MessageBox
                            {
                                Text = new VisualBasicValue<System.Object>("listeChemins"),
                                AutoCloseAfter = new InArgument<System.TimeSpan>
                                {
                                    Expression = var_Literal_TimeSpan_4d70e1b6,
                                },
                                DisplayName = "Affichage de la liste des chemins",
                            }, "MessageBox_7"),},
                        DisplayName = _rm.GetString("rv27"),
                    }, "Sequence_4"),(Activity)this.Init(new PythonScope
                    {
                        Version = UiPath.Python.Version.Auto,
                        Path = new VisualBasicValue<System.String>("environnementPython312"),
                        LibraryPath = new VisualBasicValue<System.String>("librairiePython312"),
                        TargetPlatform = UiPath.Python.TargetPlatform.x64,
                        Body = delAct_PythonEngineSessionProperty_51cd7c77,
                        ShowConsole = false,
                        Isolated = true,
                        DisplayName = "Python Scope",
                    }, "PythonScope_2"),},
                DisplayName = "HelloWorld",
            }, "Sequence_1");
        }

        /// <summary>
        /// Entries put here before a build are copied into every new IdRefDictionary.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Records a node in the constructor-time dictionary and returns it unchanged, so it can
        /// wrap an object initializer inline.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Add throws ArgumentNullException for a null node and ArgumentException for a node
            // already present.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Replaced at the start of each GetImplementation call, so it only describes the most
        /// recently built tree.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Returns the same object it receives, which is why every call site casts the result back
        /// to Activity or AssignOperation. For example, Init(new LoadScript{...}, "LoadScript_1")
        /// returns that LoadScript and adds LoadScript → "LoadScript_1".
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Fails the whole build if a node is registered twice or is null, because Add throws
            // in both cases.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
