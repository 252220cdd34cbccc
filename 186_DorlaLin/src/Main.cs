/*
 * Defines a workflow activity. It asks the user for two numbers in input dialogs and stores them
 * in double variables. It passes those numbers to VB.NET code held in an embedded resource, which
 * writes its output back into a third variable. A message box then shows that variable. The
 * constructor registers the VB namespaces and assemblies, the compiled-expression root and a
 * factory delegate. The runtime calls that delegate to build the activity tree, and each node
 * built is recorded with a string id through Init. Data flows from nombre1 and nombre2, through
 * the invoked code, into somme and then to the message box.
 */
using System;
using System.Activities;
using System.Collections.Generic;
using Microsoft.VisualBasic.Activities;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using Namespace_ig9ev3z8jj;
using System.Activities.Expressions;
using System.Reflection;
using System.Activities.Statements;
using UiPath.Core.Activities;
using System.ComponentModel;

namespace DorlaLin
{
    /// <summary>
    /// The Browsable and Category attributes make the activity visible in designer property lists,
    /// grouped under the "DorlaLin" category.
    /// </summary>
    [Browsable(true)]
    [Category("DorlaLin")]
    public class Main : Activity
    {
        /// <summary>
        /// Everything the implementation needs is set up here, before the runtime ever asks for the
        /// activity tree.
        /// </summary>
        public Main()
        {
            // This must be assigned before GetImplementation runs, because that method copies it.
            // Copying a null dictionary would throw ArgumentNullException.
            ConstructorIdRefDictionary = new Dictionary<object, string>();
            // These imports let the ExpressionText strings below, such as "nombre1" and the
            // message text, use type names from these namespaces without qualifying them.
            TextExpression.SetNamespacesForImplementation(this, new List<string>
            {
                "GlobalConstantsNamespace",
                "GlobalVariablesNamespace",
                "Microsoft.VisualBasic",
                "Microsoft.VisualBasic.Activities",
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
                "UiPath.Core.Activities"
            });
            // This is the set of assemblies the VB expressions may resolve types from. The
            // namespaces listed above only help if their types live in one of these assemblies.
            TextExpression.SetReferencesForImplementation(this, new List<AssemblyReference>
            {
                new AssemblyReference
                {
                    // Each AssemblyName is built from a simple name only, with no version, culture
                    // or public key token, so references are identified by simple name alone.
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("mscorlib"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationCore"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationFramework"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Activities"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Composition"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Core"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Drawing"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xaml"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow"),
                },
                new AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("WindowsBase"),
                }
            });
            // Implementation is a Func<Activity>, so the tree is not built here but each time the
            // runtime invokes GetImplementation.
            this.Implementation = GetImplementation;
            // The Main_Expressions instance, given this activity, is registered as the
            // compiled-expression root for the implementation's VisualBasicValue and
            // VisualBasicReference expressions.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Main_Expressions(this));
        }

        /// <summary>
        /// Builds a fresh activity tree on each call. The outer Sequence declares the three double
        /// variables, so every child can read or write them. The children run in order: the two
        /// dialogs fill nombre1 and nombre2, the InvokeCode reads them and writes somme, and the
        /// message box reads somme. A variable that is never assigned keeps the double default of
        /// 0.
        /// </summary>
        Activity GetImplementation()
        {
            // Starts each build from a copy of the constructor-time entries, so ids from an
            // earlier build never carry over. Building again does not fail because every node in
            // the new tree is a new object.
            IdRefDictionary = new Dictionary<object, string>(ConstructorIdRefDictionary);
            // The InvokeCode step binds arguments by name, so the code from resource "rv14" must
            // use param1, param2 and resultat exactly as these names are spelled. If the user
            // enters 2 and 3, param1 is 2 and param2 is 3. If the code then sets resultat to 5,
            // somme becomes 5 and the message box shows "Addition : 5". Double.ToString uses the
            // current culture, so 2.5 may appear as "2,5". The AutoCloseAfter value "00:00:00" is
            // parsed with the invariant converter into a zero TimeSpan. ChosenButton is null, so
            // the button the user clicks is not stored.
            return (Activity)Init(new Sequence
            {
                Variables = 
                {
                    (Variable)Init(new Variable<double>
                    {
                        Name = "nombre1"
                    }
                    , "Variable_ig9ev3z8jj_4"),
                    (Variable)Init(new Variable<double>
                    {
                        Name = "nombre2"
                    }
                    , "Variable_ig9ev3z8jj_5"),
                    (Variable)Init(new Variable<double>
                    {
                        Name = "somme"
                    }
                    , "Variable_ig9ev3z8jj_6")
                },
                Activities = 
                {
                    (Activity)Init(new Sequence
                    {
                        Activities = 
                        {
                            (Activity)Init(new InputDialog
                            {
                                Title = new InArgument<string>((new Literal<string>
                                {
                                    DisplayName = "Literal<String>",
                                    Value = @"Nombre 1"
                                }
                                )),
                                Label = (new Literal<string>
                                {
                                    DisplayName = "Literal<String>",
                                    Value = @"Saisie du 1er nombre"
                                }
                                ),
                                Options = null,
                                OptionsString = null,
                                IsPassword = false,
                                TopMost = (new Literal<bool>
                                {
                                    DisplayName = "Literal<Boolean>",
                                    Value = false
                                }
                                ),
                                Result = new OutArgument<System.Double>(new VisualBasicReference<System.Double>
                                {
                                    DisplayName = "VisualBasicReference<Double>",
                                    ExpressionText = @"nombre1"
                                }
                                ),
                                DisplayName = "Saisie du 1er nombre"
                            }
                            , "InputDialog_2"),
                            (Activity)Init(new InputDialog
                            {
                                Title = new InArgument<string>((new Literal<string>
                                {
                                    DisplayName = "Literal<String>",
                                    Value = @"Nombre 2"
                                }
                                )),
                                Label = (new Literal<string>
                                {
                                    DisplayName = "Literal<String>",
                                    Value = @"Saisie du 2ème nombre"
                                }
                                ),
                                Options = null,
                                OptionsString = null,
                                IsPassword = false,
                                TopMost = (new Literal<bool>
                                {
                                    DisplayName = "Literal<Boolean>",
                                    Value = false
                                }
                                ),
                                Result = new OutArgument<System.Double>(new VisualBasicReference<System.Double>
                                {
                                    DisplayName = "VisualBasicReference<Double>",
                                    ExpressionText = @"nombre2"
                                }
                                ),
                                DisplayName = "Saisie du 2ème nombre"
                            }
                            , "InputDialog_1")
                        },
                        DisplayName = "Saisie des nombres"
                    }
                    , "Sequence_4"),
                    (Activity)Init(new InvokeCode
                    {
                        Arguments = new Dictionary<string, Argument>
                        {
                            {
                                "param1",
                                (new InArgument<System.Double>
                                {
                                    Expression = (new VisualBasicValue<System.Double>
                                    {
                                        ExpressionText = "nombre1"
                                    }
                                    )
                                }
                                )
                            },
                            {
                                "param2",
                                (new InArgument<System.Double>
                                {
                                    Expression = (new VisualBasicValue<System.Double>
                                    {
                                        ExpressionText = "nombre2"
                                    }
                                    )
                                }
                                )
                            },
                            {
                                "resultat",
                                new OutArgument<System.Double>(new VisualBasicReference<System.Double>
                                {
                                    DisplayName = "VisualBasicReference<Double>",
                                    ExpressionText = "somme"
                                })
                            }
                        },
                        ContinueOnError = null,
                        Code = _rm.GetString("rv14"),
                        Language = NetLanguage.VBNet,
                        DisplayName = "Code VB .NET"
                    }
                    , "InvokeCode_1"),
                    (Activity)Init(new MessageBox
                    {
                        Text = new InArgument<System.Object>(new VisualBasicValue<System.Object>
                        {
                            ExpressionText = "\"Addition : \" + somme.ToString"
                        }
                        ),
                        Caption = null,
                        AutoCloseAfter = (new Literal<System.TimeSpan>
                        {
                            DisplayName = "Literal<TimeSpan>",
                            Value = (System.TimeSpan)TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")
                        }
                        ),
                        TopMost = (new Literal<bool>
                        {
                            DisplayName = "Literal<Boolean>",
                            Value = true
                        }
                        ),
                        Buttons = (new Literal<ButtonOptions>
                        {
                            DisplayName = "Literal<ButtonOptions>",
                            Value = ButtonOptions.Ok
                        }
                        ),
                        ChosenButton = null,
                        DisplayName = "Affichage de l'addition"
                    }
                    , "MessageBox_2")
                },
                DisplayName = "Fonction addition en VB .NET"
            }
            , "Sequence_3");
        }

        /// <summary>
        /// Holds the node-to-id entries gathered while the activity is being constructed. Each call
        /// to GetImplementation copies these entries into IdRefDictionary.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary
        {
            // The property is internal and settable, so other code in the assembly can replace it.
            // Replacing it with null makes the next GetImplementation call throw.
            get; set;
        }

        /// <summary>
        /// Registers a node in ConstructorIdRefDictionary and returns the same node, so the call
        /// can wrap an object initializer in place. Only entries added before GetImplementation
        /// runs appear in that build's IdRefDictionary.
        /// </summary>
        object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException when the same node object is registered
            // twice, so each node can be added only once.
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Maps every node of the most recently built tree to its id string, such as the outer
        /// Sequence to "Sequence_3". It is replaced with a new dictionary on each GetImplementation
        /// call.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary
        {
            get; set;
        }

        /// <summary>
        /// Records a node's id and returns the node unchanged, so the calls can nest inside the
        /// tree initializer. The caller casts the result back to Activity or Variable. Inner nodes
        /// are registered before their parents, because C# evaluates an argument before the
        /// enclosing call.
        /// </summary>
        object Init(object node, string idRef)
        {
            // Dictionary.Add throws if the same object is passed twice in one build. A null node
            // would also throw, so each Init call must receive its own new object.
            IdRefDictionary.Add(node, idRef);
            // Returning the same reference, rather than a copy, keeps the dictionary key and the
            // node placed in the tree as one object.
            return node;
        }
        /// <summary>
        /// Resource lookups use the base name "DorlaLin.Main" in this class's assembly; if the
        /// resource or key is renamed, GetString returns null and the InvokeCode activity is left
        /// with no code.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("DorlaLin.Main", typeof(Main).Assembly);
    }
}
