/*
 * Defines a workflow activity that asks the user for a folder, lists the files directly inside it,
 * shows a message built from that list, deletes each listed file and then reports completion. The
 * constructor sets up the imports, assembly references and compiled-expression root for the VB
 * expressions, and points Implementation at GetImplementation, which builds the activity tree on
 * demand. Each build copies ConstructorIdRefDictionary into a fresh IdRefDictionary and passes
 * every node through Init, which records it with its identifier. Three workflow variables carry
 * data from step to step: the folder path, then the array of file paths, then the display text.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Activities;
using System.Activities.Statements;
using System.Activities.Expressions;
using Microsoft.VisualBasic.Activities;
using Activity = System.Activities.Activity;

namespace CyreNia
{
    /// <summary>
    /// These ComponentModel attributes place the activity in the CyreNia group and keep it visible
    /// to designer tools that honour them.
    /// </summary>
    [Category("CyreNia")]
    [Browsable(true)]
    public class Main : Activity
    {
        /// <summary>
        /// Runs once per instance. Everything set here must be in place before the runtime calls
        /// the Implementation delegate, because GetImplementation reads _rm and the expressions
        /// rely on the imports and the compiled root set below.
        /// </summary>
        public Main()
        {
            // Some expression text is kept in resources under the name "CyreNia.Main" rather than
            // inline. The resource lookup fails if the resource is renamed or missing from this
            // assembly.
            _rm = new System.Resources.ResourceManager("CyreNia.Main", typeof(Main).Assembly);
            // Created empty before any node is built. Its entries are the seed that is copied into
            // IdRefDictionary on every build.
            ConstructorIdRefDictionary = new Dictionary<object, string>();
            // Imports visible to the VB expression text. The System.IO entry is what lets the
            // unqualified Directory.GetFiles in the file-list Assign resolve.
            TextExpression.SetNamespacesForImplementation(this, new List<string>() {"GlobalConstantsNamespace", "GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities"});
            // Assemblies the expression text may draw types from. A type whose assembly is not in
            // this list cannot be resolved by the expressions.
            TextExpression.SetReferencesForImplementation(this, new List<AssemblyReference>() {new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("mscorlib")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("PresentationCore")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Activities")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Collections")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Core")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Data")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Drawing")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Linq")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Xaml")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Xml")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")}, new AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}});
            // The tree is not built here. The runtime invokes this delegate when it needs the
            // implementation, and each call produces a new Sequence and a new IdRefDictionary.
            Implementation = () => GetImplementation();
            // Registers the object the runtime consults for precompiled forms of the VB
            // expressions in this activity's implementation, instead of compiling the expression
            // text at run time.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_m67vajkw1e.Main_Expressions(this));
        }

        /// <summary>
        /// Builds the whole workflow as one Sequence and wraps each node in Init with an identifier
        /// such as "Assign_1". Node objects are the dictionary keys, so an identifier string could
        /// repeat, but the same node object recorded twice would make Add throw.
        /// </summary>
        private Activity GetImplementation()
        {
            // Starts from a copy rather than a shared reference. Nodes recorded by Init during
            // this build therefore never reach the constructor's dictionary or a later build.
            IdRefDictionary = new Dictionary<object, string>(ConstructorIdRefDictionary);
            // Set by the folder picker; null when the dialog is cancelled, and then no file is listed
            // or deleted. Directory.GetFiles throws if it is empty or not an existing directory,
            // and that ends the workflow before anything is deleted.
            Variable<string> repertoireSelectionne;
            // Holds full paths from the one-argument Directory.GetFiles, so only files directly in
            // the chosen folder are included, not files in subfolders. Both loops read this same
            // array, so a file created after the Assign runs is neither shown nor deleted. Each
            // item is an object, and item.ToString turns it back into the path given to Delete.
            // ContinueOnError set to true lets the deletion loop go on to the next path when one
            // delete fails.
            Variable<string[]> tableauFichiers;
            // Has no initial value, so it is Nothing until the first loop iteration. With an empty
            // folder or a cancelled picker the loop body never runs, and VB & treats Nothing as an
            // empty string, so the message reads "Liste des fichiers : " with nothing after it.
            // Otherwise it holds whatever the last iteration assigned.
            Variable<string> affichageNomsFichiers;
            // Steps run strictly in order: pick the folder, build the array, fill the display
            // text, show it, delete, confirm. The first message box offers only OK and leaves
            // ChosenButton unbound, so closing it always leads on to the deletion loop.
            return (Sequence)Init(new Sequence
            {
                Variables = 
                {
                    (Variable)(repertoireSelectionne = new Variable<string>
                    {
                        Name = "repertoireSelectionne"
                    }),
                    (Variable)(tableauFichiers = new Variable<string[]>
                    {
                        Name = "tableauFichiers"
                    }),
                    (Variable)(affichageNomsFichiers = new Variable<string>
                    {
                        Name = "affichageNomsFichiers"
                    })
                },
                Activities = 
                {
                    (UiPath.Core.Activities.SelectFolder)Init(new UiPath.Core.Activities.SelectFolder
                    {
                        SelectedFolder = new OutArgument<string>
                        {
                            Expression = new VisualBasicReference<string>("repertoireSelectionne") {Result = null, DisplayName = "VisualBasicReference<String>"}, EvaluationOrder = -1
                        },
                        DisplayName = "Sélection du répertoire"
                    }, "SelectFolder_1"),
                    (Assign)Init(new Assign
                    {
                        To = new OutArgument<string[]>
                        {
                            Expression = new VisualBasicReference<string[]>("tableauFichiers") {Result = null, DisplayName = "VisualBasicReference<String[]>"}, EvaluationOrder = -1
                        },
                        Value = new InArgument<string[]>(new VisualBasicValue<string[]>("If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))")),
                        DisplayName = "Construction de la liste des fichiers"
                    }, "Assign_1"),
                    (UiPath.Core.Activities.ForEach<object>)Init(new UiPath.Core.Activities.ForEach<object>
                    {
                        Values = new InArgument<System.Collections.IEnumerable>(new VisualBasicValue<System.Collections.IEnumerable>("tableauFichiers")),
                        Body = new ActivityAction<object>
                        {
                            Argument = new DelegateInArgument<object>
                            {
                                Name = "item"
                            },
                            DisplayName = "ActivityAction`1",
                            Handler = (Sequence)Init(new Sequence
                            {
                                Activities = 
                                {
                                    (Assign)Init(new Assign
                                    {
                                        To = new OutArgument<string>
                                        {
                                            Expression = new VisualBasicReference<string>("affichageNomsFichiers") {Result = null, DisplayName = "VisualBasicReference<String>"}, EvaluationOrder = -1
                                        },
                                        Value = new InArgument<string>(new VisualBasicValue<string>(_rm.GetString("rv15"))),
                                        DisplayName = "Construction de la liste des fichiers"
                                    }, "Assign_3")
                                },
                                DisplayName = "Corps de la boucle ForEach"
                            }, "Sequence_3")
                        },
                        Condition = null,
                        MaxIterations = null,
                        CurrentIndex = null,
                        DisplayName = "Parcours de la liste"
                    }, "ForEach`1_2"),
                    (UiPath.Core.Activities.MessageBox)Init(new UiPath.Core.Activities.MessageBox
                    {
                        Text = new InArgument<object>(new VisualBasicValue<object>("\"Liste des fichiers : \" & affichageNomsFichiers")),
                        AutoCloseAfter = new InArgument<TimeSpan>
                        {
                            Expression = new Literal<TimeSpan>
                            {
                                Value = (TimeSpan)TypeDescriptor.GetConverter(typeof(TimeSpan)).ConvertFromInvariantString("00:00:00"), Result = null, DisplayName = "Literal<TimeSpan>"
                            }, EvaluationOrder = -1
                        },
                        Buttons = new InArgument<UiPath.Core.Activities.ButtonOptions>
                        {
                            Expression = new Literal<UiPath.Core.Activities.ButtonOptions>
                            {
                                Value = UiPath.Core.Activities.ButtonOptions.Ok, Result = null, DisplayName = "Literal<ButtonOptions>"
                            }, EvaluationOrder = -1
                        },
                        Caption = null,
                        TopMost = new InArgument<bool>
                        {
                            Expression = new Literal<bool>
                            {
                                Value = true, Result = null, DisplayName = "Literal<Boolean>"
                            }, EvaluationOrder = -1
                        },
                        ChosenButton = null,
                        DisplayName = "Affichage de la liste des noms de fichiers"
                    }, "MessageBox_3"),
                    (UiPath.Core.Activities.ForEach<object>)Init(new UiPath.Core.Activities.ForEach<object>
                    {
                        Values = new InArgument<System.Collections.IEnumerable>(new VisualBasicValue<System.Collections.IEnumerable>("tableauFichiers")),
                        Body = new ActivityAction<object>
                        {
                            Argument = new DelegateInArgument<object>
                            {
                                Name = "item"
                            },
                            DisplayName = "ActivityAction`1",
                            Handler = (Sequence)Init(new Sequence
                            {
                                Activities = 
                                {
                                    (UiPath.Core.Activities.Delete)Init(new UiPath.Core.Activities.Delete
                                    {
                                        Path = new InArgument<string>(new VisualBasicValue<string>("item.ToString")),
                                        ResourceFile = null,
                                        ContinueOnError = new InArgument<bool>
                                        {
                                            Expression = new Literal<bool>
                                            {
                                                Value = true, Result = null, DisplayName = "Literal<Boolean>"
                                            }, EvaluationOrder = -1
                                        },
                                        DisplayName = "Suppression du fichier"
                                    }, "Delete_1")
                                },
                                DisplayName = "Corps de la boucle ForEach"
                            }, "Sequence_2")
                        },
                        Condition = null,
                        MaxIterations = null,
                        CurrentIndex = null,
                        DisplayName = "Parcours de la liste pour suppression"
                    }, "ForEach`1_1"),
                    (UiPath.Core.Activities.MessageBox)Init(new UiPath.Core.Activities.MessageBox
                    {
                        Text = new InArgument<object>(new VisualBasicValue<object>("\"Suppression des fichiers terminée\"")),
                        AutoCloseAfter = new InArgument<TimeSpan>
                        {
                            Expression = new Literal<TimeSpan>
                            {
                                Value = (TimeSpan)TypeDescriptor.GetConverter(typeof(TimeSpan)).ConvertFromInvariantString("00:00:00"), Result = null, DisplayName = "Literal<TimeSpan>"
                            }, EvaluationOrder = -1
                        },
                        Buttons = new InArgument<UiPath.Core.Activities.ButtonOptions>
                        {
                            Expression = new Literal<UiPath.Core.Activities.ButtonOptions>
                            {
                                Value = UiPath.Core.Activities.ButtonOptions.Ok, Result = null, DisplayName = "Literal<ButtonOptions>"
                            }, EvaluationOrder = -1
                        },
                        Caption = null,
                        TopMost = new InArgument<bool>
                        {
                            Expression = new Literal<bool>
                            {
                                Value = true, Result = null, DisplayName = "Literal<Boolean>"
                            }, EvaluationOrder = -1
                        },
                        ChosenButton = null,
                        DisplayName = "Fin de traitement"
                    }, "MessageBox_1")
                },
                DisplayName = "Suppression de fichiers"
            }, "Sequence_1");
        }

        /// <summary>
        /// Set in the constructor and read during GetImplementation, where it supplies the text of
        /// the display expression under the key rv15. GetString returns null if that key is not
        /// found.
        /// </summary>
        System.Resources.ResourceManager _rm;

        /// <summary>
        /// Identifiers recorded during construction. It grows only through InitFromConstructor, is
        /// never cleared, and its contents seed every IdRefDictionary.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Records a node with its identifier and returns the same node, so the call can wrap an
        /// object initializer inline.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if this node object is already a key.
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Replaced with a fresh copy at the start of each GetImplementation call, so it reflects
        /// only the most recent build.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Works like InitFromConstructor but for nodes of the implementation tree, and the caller
        /// casts the returned object back to its own type. It is usable only after
        /// GetImplementation has assigned IdRefDictionary.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Passing the same node twice makes Add throw, which would abort building the tree.
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
