/*
 * Builds a UiPath workflow activity that asks the user for a folder, lists the files directly in
 * it and shows them in a message box, followed by a second box with a fixed end message. The
 * constructor registers the namespaces and assemblies that the Visual Basic expression texts need,
 * along with a compiled expression root, and sets a delegate as the activity's implementation.
 * Each time that delegate runs, GetImplementation builds a new activity tree. Along the way it
 * records every node with an id string through Init, using a dictionary that is seeded from
 * ConstructorIdRefDictionary on each build.
 */
#pragma warning disable
namespace LanvaZo {
    /// <summary>
    /// Makes the workflow visible and groups it under the LanvaZo category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute(@"LanvaZo")]
    public class Main: System.Activities.Activity {
        /// <summary>
        /// Looks up resources named "LanvaZo.Main" in this class's own assembly.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("LanvaZo.Main", typeof(Main).Assembly);
        /// <summary>
        /// Sets up only what the workflow runtime needs before the body exists. The activity tree
        /// itself is not built here but later, through the delegate assigned to Implementation.
        /// </summary>
        public Main() {
            // This dictionary must exist before GetImplementation runs, because that method passes
            // it to the Dictionary copy constructor, which throws ArgumentNullException on null.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports let the expression texts use short names. For example,
            // Directory.GetFiles resolves through System.IO and VbCrLf through
            // Microsoft.VisualBasic; removing either import would break the expressions that rely
            // on it.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>() {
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
                    "UiPath.Core.Activities"});
            // These are the assemblies the expression texts may draw types from, such as System
            // for Directory and UiPath.System.Activities for the UiPath activities used in the
            // tree.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>() {
                    new System.Activities.Expressions.AssemblyReference() {
                        // Each entry carries only a simple assembly name, with no version, culture
                        // or public key token.
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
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
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Data")},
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
                        AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")}});
            // The property is assigned a delegate, not a finished tree. Every call to the delegate
            // runs GetImplementation again and returns a freshly built set of activities and
            // variables.
            this.Implementation = this.GetImplementation;
            // Registers a Main_Expressions instance, built around this activity, as the compiled
            // root for the expressions in this activity's implementation.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new LanvaZo.Main_Expressions(this));
        }

        /// <summary>
        /// Declares three workflow variables and the loop body, then wraps them in one outer
        /// Sequence that holds the variables. Every activity node passes through Init, which
        /// records it under a fixed id string and hands it back, so each node can be built and
        /// registered inside a single initializer expression.
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // Starts from a copy so that entries recorded from the constructor are kept. Nodes
            // registered by an earlier build are dropped rather than left to pile up, since each
            // build creates new node objects as keys.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Holds the folder path; the SelectFolder step writes it through a
            // VisualBasicReference to this name. It stays unset when no folder is chosen, which is
            // the case the If(... Is Nothing ...) expression tests for.
            var variable_repertoireSelectionne_1 = new System.Activities.Variable<string>()
            {
                Name = "repertoireSelectionne",
                Modifiers = System.Activities.VariableModifiers.None
            };
            // Holds the paths that Directory.GetFiles returns for the chosen folder, or an empty
            // array when no folder was chosen, so the ForEach always receives an array.
            var variable_tableauFichiers_2 = new System.Activities.Variable<string[]>()
            {
                Name = "tableauFichiers",
                Modifiers = System.Activities.VariableModifiers.None
            };
            // Accumulates the text for the first message box. It is declared on the outer
            // Sequence, so both the loop body and the later message box resolve the same variable
            // by name.
            var variable_affichageNomsFichiers_3 = new System.Activities.Variable<string>()
            {
                Name = "affichageNomsFichiers",
                Modifiers = System.Activities.VariableModifiers.None
            };
            // Loop body, run once per element of tableauFichiers. The delegate argument is typed
            // object and named item, which is why the expression calls item.ToString. Each pass
            // appends the item and a carriage return plus line feed, so two files a.txt and b.txt
            // in C:\x give "C:\x\a.txt" + CRLF + "C:\x\b.txt" + CRLF, with a trailing line break.
            // With an empty array the body never runs and the variable keeps its initial value.
            var forEachBodyAction = new System.Activities.ActivityAction<object>()
            {
                Argument = new System.Activities.DelegateInArgument<object>()
                {
                    Name = "item"},
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
                {
                    Activities =
                    {
                        (System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign()
                        {
                            To = new System.Activities.OutArgument<string>
                            {
                                Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>
                                {
                                    ExpressionText = "affichageNomsFichiers",
                                    Result = null,
                                    DisplayName = "VisualBasicReference<String>",
                                },
                                EvaluationOrder = -1,
                            },

                            Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(@"affichageNomsFichiers + item.ToString + VbCrLf")),
                            DisplayName = "Construction de la liste à afficher",
                        }, "Assign_2")},
                    DisplayName = "Corps de la boucle ForEach",
                }, "Sequence_2"),
            };
            // The step order is required. The folder must be chosen before GetFiles reads
            // repertoireSelectionne, and the loop must finish filling affichageNomsFichiers before
            // the first box shows it. Directory.GetFiles returns only files directly in the
            // folder, not subfolders; a cancelled dialog leaves the path null and the list empty.
            var result_1 = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
            {
                Variables =
                {
                    variable_repertoireSelectionne_1,
                    variable_tableauFichiers_2,
                    variable_affichageNomsFichiers_3,
                },
                Activities =
                {
                    (UiPath.Core.Activities.SelectFolder)this.Init(new UiPath.Core.Activities.SelectFolder()
                    {
                        SelectedFolder = new System.Activities.OutArgument<string>
                        {
                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>
                            {
                                ExpressionText = "repertoireSelectionne",
                                Result = null,
                                DisplayName = "VisualBasicReference<String>",
                            },
                            EvaluationOrder = -1,
                        },
                        DisplayName = "Sélection du répertoire",
                    }, "SelectFolder_1"),
                    (System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign()
                    {
                        To = new System.Activities.OutArgument<string[]>
                        {
                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string[]>
                            {
                                ExpressionText = "tableauFichiers",
                                Result = null,
                                DisplayName = "VisualBasicReference<String[]>",
                            },
                            EvaluationOrder = -1,
                        },

                        Value = new System.Activities.InArgument<string[]>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string[]>(@"If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))")),
                        DisplayName = "Construction de la liste des fichiers",
                    }, "Assign_1"),
                    (UiPath.Core.Activities.ForEach<object>)this.Init(new UiPath.Core.Activities.ForEach<object>()
                    {
                        Values = new System.Activities.InArgument<System.Collections.IEnumerable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>(@"tableauFichiers")),
                        Body = forEachBodyAction,
                        Condition = null,
                        MaxIterations = null,
                        CurrentIndex = null,
                        DisplayName = "Parcours de la liste",
                    }, "ForEach`1_1"),
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox()
                    {
                        Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(@"affichageNomsFichiers")),
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                        {
                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>()
                            {
                                Value = (System.TimeSpan)(new System.ComponentModel.TimeSpanConverter().ConvertFromInvariantString(@"00:00:00")),
                                Result = null,
                                DisplayName = "Literal<TimeSpan>",
                            },
                            EvaluationOrder = -1,
                        },

                        Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>()
                        {
                            Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>()
                            {
                                Value = UiPath.Core.Activities.ButtonOptions.OK,
                                Result = null,
                                DisplayName = "Literal<ButtonOptions>",
                            },
                            EvaluationOrder = -1,
                        },

                        Caption = null,
                        TopMost = new System.Activities.InArgument<bool>
                        {
                            Expression = new System.Activities.Expressions.Literal<bool>()
                            {
                                Value = true,
                                Result = null,
                                DisplayName = "Literal<Boolean>",
                            },
                            EvaluationOrder = -1,
                        },
                        ChosenButton = null,
                        DisplayName = "Affichage de la liste des noms des fichiers",
                    }, "MessageBox_2"),
                    (UiPath.Core.Activities.MessageBox)this.Init(new UiPath.Core.Activities.MessageBox()
                    {
                        Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(@"""Listage terminé""")),
                        AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                        {
                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>()
                            {
                                Value = (System.TimeSpan)(new System.ComponentModel.TimeSpanConverter().ConvertFromInvariantString(@"00:00:00")),
                                Result = null,
                                DisplayName = "Literal<TimeSpan>",
                            },
                            EvaluationOrder = -1,
                        },

                        Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>()
                        {
                            Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>()
                            {
                                Value = UiPath.Core.Activities.ButtonOptions.OK,
                                Result = null,
                                DisplayName = "Literal<ButtonOptions>",
                            },
                            EvaluationOrder = -1,
                        },

                        Caption = null,
                        TopMost = new System.Activities.InArgument<bool>
                        {
                            Expression = new System.Activities.Expressions.Literal<bool>()
                            {
                                Value = true,
                                Result = null,
                                DisplayName = "Literal<Boolean>",
                            },
                            EvaluationOrder = -1,
                        },
                        ChosenButton = null,
                        DisplayName = "Fin de traitement",
                    }, "MessageBox_1"),
                },
                DisplayName = "Listage",
            }, "Sequence_1");
            // Returns the root Sequence. By this point Init has already put every node of the tree
            // into IdRefDictionary.
            return result_1;
        }

        /// <summary>
        /// Maps nodes to id strings for entries recorded from the constructor through
        /// InitFromConstructor. It serves as the starting content of IdRefDictionary on every
        /// build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {
            get;
            set;
        }

        /// <summary>
        /// Records a node under an id string and returns the same object, so the call can wrap a
        /// node inline. Callers cast the result back to the node's own type.
        /// </summary>
        private object InitFromConstructor(object node, string idRef) {
            // Dictionary.Add throws ArgumentException if the same node object is recorded twice.
            // Different nodes may share the same id string without error.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // Returns the argument unchanged, so wrapping a node adds a registration but never
            // replaces the node.
            return node;
        }

        /// <summary>
        /// Maps every node of the current tree to its id string. It is replaced with a new
        /// dictionary at the start of each GetImplementation call and is null before the first
        /// call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {
            get;
            set;
        }

        /// <summary>
        /// Records a node of the tree being built and returns that same node as object. This is why
        /// each use in GetImplementation is preceded by a cast to the concrete activity type.
        /// </summary>
        private object Init(object node, string idRef) {
            // Fails with NullReferenceException if called before GetImplementation has created the
            // dictionary, and with ArgumentException if the same node object is passed twice in
            // one build.
            this.IdRefDictionary.Add(node, idRef);
            // Returning the node lets registration and construction happen in one expression
            // inside the collection and property initializers.
            return node;
        }
    }
}
