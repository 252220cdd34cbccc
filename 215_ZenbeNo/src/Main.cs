/*
 * Builds a UiPath workflow, as a Windows Workflow activity, that solves the quadratic equation
 * ax²+bx+c from three integers typed into input dialogs. The constructor registers the namespaces,
 * assembly references and compiled-expression root that the Visual Basic expression text needs. It
 * then gives the runtime a delegate, getImplementation, that builds the activity tree on demand.
 * That tree shares seven flowchart-scoped variables, which the expression text finds by name, and
 * runs four steps in a fixed chain: read a, b and c, compute the integer discriminant delta, show
 * it, then branch on its sign to show no root, one root or two roots. Each node created during the
 * build passes through Init, which records it with an id string.
 */
using System.Activities;
using System.Activities.Validation;
using System.Diagnostics;
using System.Activities.XamlIntegration;
using System.Activities.Statements;
using System;
using System.Activities.Expressions;
using System.Collections.Generic;
using System.ComponentModel;
using System.Net.Mail;
using System.Xml;
using System.Windows.Markup;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using Activity = System.Activities.Activity;

namespace ZenbeNo
{
    /// <summary>
    /// Category and Browsable are System.ComponentModel attributes that tools reading component
    /// metadata can use to group and show this activity. They do not change how the workflow runs.
    /// </summary>
    [Category("ZenbeNo")]
    [Browsable(true)]
    public class Main : Activity
    {
        /// <summary>
        /// Runs once per instance and only sets metadata and the implementation delegate. No
        /// activity nodes are built here; the tree is created later, when the workflow runtime
        /// calls getImplementation.
        /// </summary>
        public Main()
        {
            // Starts empty. IdRefDictionary is seeded from it in getImplementation, so any entries
            // added here through InitFromConstructor carry over into each tree built later.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Namespaces for the Visual Basic expressions used below, such as "delta < 0" and
            // "racine0.ToString". Names in the expression text are resolved against this list, so
            // removing a namespace that an expression relies on leaves that expression
            // unresolvable.
            TextExpression.SetNamespacesForImplementation(this, new string[]
            {
                "Microsoft.VisualBasic",
                "Microsoft.VisualBasic.Activities",
                "Microsoft.VisualBasic.CompilerServices",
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
            // Assemblies the expression text may draw on, matched by name.
            // UiPath.System.Activities supplies the InputDialog and MessageBox types used by the
            // steps.
            TextExpression.SetReferencesForImplementation(this, new AssemblyReference[]
            {
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("mscorlib") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Activities") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Collections") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Core") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Data") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Linq") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Xml") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") },
                new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") }
            });
            // Setting Implementation to a delegate rather than a built tree means the runtime
            // calls getImplementation when it needs the body. Each call produces a fresh set of
            // nodes and variables.
            base.Implementation = new System.Func<Activity>(getImplementation);
            // Registers the Main_Expressions object as the root of compiled expressions for this
            // implementation, so the runtime can evaluate the expression text through precompiled
            // code. That object is built against the variable names and expression strings in
            // getImplementation, so the two have to change together.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_tdviw03l91.Main_Expressions(this));
        }
		
        /// <summary>
        /// Builds the whole flowchart bottom-up: first the variables, then the four FlowStep nodes
        /// with their nested activities, then the Next links, and finally the Flowchart that owns
        /// everything. Returns the flowchart itself, already registered under "Flowchart_2".
        /// </summary>
        private Activity getImplementation()
        {
            // Must run before any Init call below, because Init adds to this dictionary. Copying
            // the constructor entries, rather than reusing that dictionary, keeps
            // ConstructorIdRefDictionary unchanged, so each rebuild starts from the constructor
            // entries and not from nodes left by an earlier build.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The expressions refer to the Name strings, not the C# identifiers:
            // VisualBasicReference "a" and the text "b*b" find these variables by name. Renaming
            // one here without renaming it in every expression breaks evaluation. The integer
            // variables hold 0 until a dialog or an Assign writes them.
            Variable<int> Variable_1 = new Variable<int>
            {
                Name = "a"
            };
            Variable<int> Variable_2 = new Variable<int>
            {
                Name = "b"
            };
            Variable<int> Variable_3 = new Variable<int>
            {
                Name = "c"
            };
            // delta is Integer to match the Assign that writes it. The branches in FlowStep_4
            // compare it with 0 and raise it to 0.5.
            Variable<int> Variable_4 = new Variable<int>
            {
                Name = "delta"
            };
            // The roots are Double because the root expressions use VB's "/" and "^", and both
            // yield Double even from Integer operands. For example, a=2 and b=3 give -b/(2*a) =
            // -3/4 = -0.75, not 0.
            Variable<double> Variable_5 = new Variable<double>
            {
                Name = "racine0"
            };
            Variable<double> Variable_6 = new Variable<double>
            {
                Name = "racine1"
            };
            Variable<double> Variable_7 = new Variable<double>
            {
                Name = "racine2"
            };
            // Shows three input dialogs in the fixed order a, b, c, each with the same title and a
            // label naming the coefficient. Each dialog's OutArgument<int> Result writes the typed
            // value into the variable named by its VisualBasicReference, so all three are set
            // before delta is computed.
            FlowStep FlowStep_1 = new FlowStep
            {
                Action = (Activity)this.Init(new Sequence
                {
                    Activities = { (InputDialog)this.Init(new InputDialog
                    {
                        Title = new InArgument<string>(new Literal<string>
                        {
                            Value = "Saisie des paramètres",
                            Result = null,
                            DisplayName = "Literal<String>"
                        } as Activity<string>){EvaluationOrder = -1},
                        Label = new InArgument<string>(new Literal<string>
                        {
                            Value = "a",
                            Result = null,
                            DisplayName = "Literal<String>"
                        } as Activity<string>){EvaluationOrder = -1},
                        Options = (InArgument<string[]>)null,
                        OptionsString = (InArgument<string>)null,
                        IsPassword = false,
                        TopMost = new InArgument<bool>(new Literal<bool>
                        {
                            Value = false,
                            Result = null,
                            DisplayName = "Literal<Boolean>"
                        } as Activity<bool>){EvaluationOrder = -1},
                        Result = new OutArgument<int>(new VisualBasicReference<int>
                        {
                            ExpressionText = "a",
                            Result = null,
                            DisplayName = "VisualBasicReference<Int32>"
                        } as Activity<Location<int>>){EvaluationOrder = -1},
                        DisplayName = "Saisie de a"
                    }, "InputDialog_4"), (InputDialog)this.Init(new InputDialog
                    {
                        Title = new InArgument<string>(new Literal<string>
                        {
                            Value = "Saisie des paramètres",
                            Result = null,
                            DisplayName = "Literal<String>"
                        } as Activity<string>){EvaluationOrder = -1},
                        Label = new InArgument<string>(new Literal<string>
                        {
                            Value = "b",
                            Result = null,
                            DisplayName = "Literal<String>"
                        } as Activity<string>){EvaluationOrder = -1},
                        Options = (InArgument<string[]>)null,
                        OptionsString = (InArgument<string>)null,
                        IsPassword = false,
                        TopMost = new InArgument<bool>(new Literal<bool>
                        {
                            Value = false,
                            Result = null,
                            DisplayName = "Literal<Boolean>"
                        } as Activity<bool>){EvaluationOrder = -1},
                        Result = new OutArgument<int>(new VisualBasicReference<int>
                        {
                            ExpressionText = "b",
                            Result = null,
                            DisplayName = "VisualBasicReference<Int32>"
                        } as Activity<Location<int>>){EvaluationOrder = -1},
                        DisplayName = "Saisie de b"
                    }, "InputDialog_5"), (InputDialog)this.Init(new InputDialog
                    {
                        Title = new InArgument<string>(new Literal<string>
                        {
                            Value = "Saisie des paramètres",
                            Result = null,
                            DisplayName = "Literal<String>"
                        } as Activity<string>){EvaluationOrder = -1},
                        Label = new InArgument<string>(new Literal<string>
                        {
                            Value = "c",
                            Result = null,
                            DisplayName = "Literal<String>"
                        } as Activity<string>){EvaluationOrder = -1},
                        Options = (InArgument<string[]>)null,
                        OptionsString = (InArgument<string>)null,
                        IsPassword = false,
                        TopMost = new InArgument<bool>(new Literal<bool>
                        {
                            Value = false,
                            Result = null,
                            DisplayName = "Literal<Boolean>"
                        } as Activity<bool>){EvaluationOrder = -1},
                        Result = new OutArgument<int>(new VisualBasicReference<int>
                        {
                            ExpressionText = "c",
                            Result = null,
                            DisplayName = "VisualBasicReference<Int32>"
                        } as Activity<Location<int>>){EvaluationOrder = -1},
                        DisplayName = "Saisie de c"
                    }, "InputDialog_6") },
                    DisplayName = "Saisie des paramètres a, b et c"
                }, "Sequence_2")
            };
            // Computes the discriminant in Integer arithmetic, because both the target variable
            // and the VisualBasicValue are int. Example: a=1, b=-3, c=2 gives (-3*-3)-(4*1*2) =
            // 9-8 = 1.
            FlowStep FlowStep_2 = new FlowStep
            {
                Action = (Activity)this.Init(new Assign
                {
                    To = new OutArgument<int>(new VisualBasicReference<int>
                    {
                        ExpressionText = "delta",
                        Result = null,
                        DisplayName = "VisualBasicReference<Int32>"
                    } as Activity<Location<int>>){EvaluationOrder = -1},
                    Value = new InArgument<int>(new VisualBasicValue<int>("(b*b)-(4*a*c)")),
                    DisplayName = "Calcul de delta"
                }, "Assign_1")
            };
            // Shows delta before any branching, for example "Valeur du delta : 1" for the values
            // above. VB's + with a String operand concatenates, and VB allows ToString to be
            // called without parentheses. The TimeSpan literal is parsed from "00:00:00", a zero
            // duration, and the arguments set to null are left unset.
            FlowStep FlowStep_3 = new FlowStep
            {
                Action = (Activity)this.Init(new MessageBox
                {
                    AutoCloseAfter = new InArgument<TimeSpan>(new Literal<TimeSpan>
                    {
                        Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"),
                        Result = null,
                        DisplayName = "Literal<TimeSpan>"
                    } as Activity<TimeSpan>){EvaluationOrder = -1},
                    Buttons = (InArgument<ButtonOptions>)null,
                    Caption = (InArgument<string>)null,
                    TopMost = (InArgument<bool>)null,
                    ChosenButton = (OutArgument<string>)null,
                    Text = new InArgument<object>(new VisualBasicValue<object>("\"Valeur du delta : \" + delta.ToString")),
                    DisplayName = "Affichage de delta"
                }, "MessageBox_4")
            };
            // Picks one of three outcomes from delta. Below zero (a=1, b=0, c=1 gives -4) it shows
            // only "Pas de solution". Otherwise it first shows "Une ou deux solutions", and the
            // inner If, where VB's "delta = 0" is a comparison, chooses the case. If delta is 0
            // (a=1, b=2, c=1), racine0 = -2/2 = -1. If not, delta^0.5 is the square root, so a=1,
            // b=-3, c=2 gives racine1 = (3-1)/2 = 1 and racine2 = (3+1)/2 = 2. As the last step
            // with no Next, this ends the flowchart.
            FlowStep FlowStep_4 = new FlowStep
            {
                Action = (Activity)this.Init(new Sequence
                {
                    Activities = { (If)this.Init(new If
                    {
                        Condition = new InArgument<bool>(new VisualBasicValue<bool>("delta < 0")),
                        Then = (Activity)this.Init(new MessageBox
                        {
                            AutoCloseAfter = new InArgument<TimeSpan>(new Literal<TimeSpan>
                            {
                                Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"),
                                Result = null,
                                DisplayName = "Literal<TimeSpan>"
                            } as Activity<TimeSpan>){EvaluationOrder = -1},
                            Buttons = (InArgument<ButtonOptions>)null,
                            Caption = (InArgument<string>)null,
                            TopMost = (InArgument<bool>)null,
                            ChosenButton = (OutArgument<string>)null,
                            Text = new InArgument<object>(new VisualBasicValue<object>("\"Pas de solution\"")),
                            DisplayName = "Pas de solution"
                        }, "MessageBox_5"),
                        Else = (Activity)this.Init(new Sequence
                        {
                            Activities = { (MessageBox)this.Init(new MessageBox
                            {
                                AutoCloseAfter = new InArgument<TimeSpan>(new Literal<TimeSpan>
                                {
                                    Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"),
                                    Result = null,
                                    DisplayName = "Literal<TimeSpan>"
                                } as Activity<TimeSpan>){EvaluationOrder = -1},
                                Buttons = (InArgument<ButtonOptions>)null,
                                Caption = (InArgument<string>)null,
                                TopMost = (InArgument<bool>)null,
                                ChosenButton = (OutArgument<string>)null,
                                Text = new InArgument<object>(new VisualBasicValue<object>("\"Une ou deux solutions\"")),
                                DisplayName = "Une ou deux solutions"
                            }, "MessageBox_6"), (If)this.Init(new If
                            {
                                Condition = new InArgument<bool>(new VisualBasicValue<bool>("delta = 0")),
                                Then = (Activity)this.Init(new Sequence
                                {
                                    Activities = { (Assign)this.Init(new Assign
                                    {
                                        To = new OutArgument<double>(new VisualBasicReference<double>
                                        {
                                            ExpressionText = "racine0",
                                            Result = null,
                                            DisplayName = "VisualBasicReference<Double>"
                                        } as Activity<Location<double>>){EvaluationOrder = -1},
                                        Value = new InArgument<double>(new VisualBasicValue<double>("-b/(2*a)")),
                                        DisplayName = "Calcul de racine0"
                                    }, "Assign_4"), (MessageBox)this.Init(new MessageBox
                                    {
                                        AutoCloseAfter = new InArgument<TimeSpan>(new Literal<TimeSpan>
                                        {
                                            Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"),
                                            Result = null,
                                            DisplayName = "Literal<TimeSpan>"
                                        } as Activity<TimeSpan>){EvaluationOrder = -1},
                                        Buttons = (InArgument<ButtonOptions>)null,
                                        Caption = (InArgument<string>)null,
                                        TopMost = (InArgument<bool>)null,
                                        ChosenButton = (OutArgument<string>)null,
                                        Text = new InArgument<object>(new VisualBasicValue<object>("\"Racine unique : \" + racine0.ToString")),
                                        DisplayName = "Racine unique"
                                    }, "MessageBox_7") },
                                    DisplayName = "Sequence"
                                }, "Sequence_5"),
                                Else = (Activity)this.Init(new Sequence
                                {
                                    Activities = { (Assign)this.Init(new Assign
                                    {
                                        To = new OutArgument<double>(new VisualBasicReference<double>
                                        {
                                            ExpressionText = "racine1",
                                            Result = null,
                                            DisplayName = "VisualBasicReference<Double>"
                                        } as Activity<Location<double>>){EvaluationOrder = -1},
                                        Value = new InArgument<double>(new VisualBasicValue<double>("(-b-(delta^0.5))/(2*a)")),
                                        DisplayName = "Calcul de racine1"
                                    }, "Assign_5"), (Assign)this.Init(new Assign
                                    {
                                        To = new OutArgument<double>(new VisualBasicReference<double>
                                        {
                                            ExpressionText = "racine2",
                                            Result = null,
                                            DisplayName = "VisualBasicReference<Double>"
                                        } as Activity<Location<double>>){EvaluationOrder = -1},
                                        Value = new InArgument<double>(new VisualBasicValue<double>("(-b+(delta^0.5))/(2*a)")),
                                        DisplayName = "Calcul de racine2"
                                    }, "Assign_6"), (MessageBox)this.Init(new MessageBox
                                    {
                                        AutoCloseAfter = new InArgument<TimeSpan>(new Literal<TimeSpan>
                                        {
                                            Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"),
                                            Result = null,
                                            DisplayName = "Literal<TimeSpan>"
                                        } as Activity<TimeSpan>){EvaluationOrder = -1},
                                        Buttons = (InArgument<ButtonOptions>)null,
                                        Caption = (InArgument<string>)null,
                                        TopMost = (InArgument<bool>)null,
                                        ChosenButton = (OutArgument<string>)null,
                                        Text = new InArgument<object>(new VisualBasicValue<object>("\"Racine 1 : \" + racine1.ToString")),
                                        DisplayName = "Racine 1"
                                    }, "MessageBox_8"), (MessageBox)this.Init(new MessageBox
                                    {
                                        AutoCloseAfter = new InArgument<TimeSpan>(new Literal<TimeSpan>
                                        {
                                            Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"),
                                            Result = null,
                                            DisplayName = "Literal<TimeSpan>"
                                        } as Activity<TimeSpan>){EvaluationOrder = -1},
                                        Buttons = (InArgument<ButtonOptions>)null,
                                        Caption = (InArgument<string>)null,
                                        TopMost = (InArgument<bool>)null,
                                        ChosenButton = (OutArgument<string>)null,
                                        Text = new InArgument<object>(new VisualBasicValue<object>("\"Racine 2 : \" + racine2.ToString")),
                                        DisplayName = "Racine 2"
                                    }, "MessageBox_9") },
                                    DisplayName = "Sequence"
                                }, "Sequence_6"),
                                DisplayName = "If"
                            }, "If_4") },
                            DisplayName = "Sequence"
                        }, "Sequence_4"),
                        DisplayName = "If"
                    }, "If_3") },
                    DisplayName = "Détermination des racines"
                }, "Sequence_3")
            };
            // The Next links are set only after all four steps exist, because each link needs its
            // target object. The chain 1→2→3→4 is the only control path, and the order of these
            // three assignments does not matter.
            FlowStep_3.Next = FlowStep_4;
            FlowStep_2.Next = FlowStep_3;
            FlowStep_1.Next = FlowStep_2;
            // The flowchart owns the variables, so each step and each nested activity sees the
            // same a, b, c, delta and roots for the whole run.
            Flowchart Flowchart_2 = new Flowchart();
            Flowchart_2.Variables.Add(Variable_1);
            Flowchart_2.Variables.Add(Variable_2);
            Flowchart_2.Variables.Add(Variable_3);
            Flowchart_2.Variables.Add(Variable_4);
            Flowchart_2.Variables.Add(Variable_5);
            Flowchart_2.Variables.Add(Variable_6);
            Flowchart_2.Variables.Add(Variable_7);
            // Nodes only lists the steps. Execution begins at StartNode, set below to FlowStep_1,
            // and follows the Next links from there.
            Flowchart_2.Nodes.Add(FlowStep_1);
            Flowchart_2.Nodes.Add(FlowStep_2);
            Flowchart_2.Nodes.Add(FlowStep_3);
            Flowchart_2.Nodes.Add(FlowStep_4);
            // Turns off the validation check for nodes not reachable from the start. All four
            // nodes here are linked, so this setting matters only if a step is added without a
            // Next link.
            Flowchart_2.ValidateUnconnectedNodes = false;
            Flowchart_2.StartNode = FlowStep_1;
            Flowchart_2.DisplayName = "Racines d'un polynome du second degré";
            // Registers the flowchart under "Flowchart_2", as with every other node, and returns
            // it. The cast only restores the type lost by Init's object return.
            return (Flowchart)this.Init(Flowchart_2, "Flowchart_2");
        }
		
        /// <summary>
        /// Id strings recorded at construction time, keyed by node object. getImplementation copies
        /// this dictionary into IdRefDictionary at the start of each build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
		
        /// <summary>
        /// Adds a node to the constructor-time dictionary and returns the same object, so the call
        /// can wrap a node expression inline. Dictionary.Add throws ArgumentException if the same
        /// node is registered twice.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
		
        /// <summary>
        /// Looks up resources stored under the base name "ZenbeNo.Main" in this class's assembly.
        /// The ResourceManager is created with each instance.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("ZenbeNo.Main", typeof(Main).Assembly);

        /// <summary>
        /// Maps each node built in the current getImplementation call to its id string, such as
        /// "InputDialog_4". It is null until getImplementation assigns it, so Init cannot be called
        /// before that.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
		
        /// <summary>
        /// Same pattern as InitFromConstructor, but for the current build. It records the node with
        /// idRef and returns it unchanged, which lets each activity be registered inside the object
        /// initializer that creates it. Passing the same node twice makes Dictionary.Add throw
        /// ArgumentException, so each node must be registered exactly once.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
