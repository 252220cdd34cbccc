/*
 * Builds a workflow activity that asks the user for a folder and goes through every file directly
 * in it. For each file it works out a page count as a set of regular-expression matches, shows
 * that count and adds it to a running total, then shows the total at the end. The constructor
 * registers the namespaces, assemblies and expression root that the Visual Basic expression texts
 * need, and installs GetImplementation as the builder of the activity tree. Each tree node passes
 * through Init, which records it with an id string in IdRefDictionary. The workflow variables are
 * declared on the outer sequence, so their values persist across loop iterations.
 */
using System;
using System.Activities;
using System.Activities.Statements;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Text.RegularExpressions;
using System.Xml.Serialization;
using System.Xml.Xsl;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;

namespace TorreTo
{
    /// <summary>
    /// These ComponentModel attributes make the activity browsable in designers and list it under
    /// the "TorreTo" category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("TorreTo")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Several expression texts and one display name are read from the embedded resources of
        /// this assembly under the base name TorreTo.Main; a renamed namespace or a missing key
        /// gives a null string at build time.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("TorreTo.Main", typeof(Main).Assembly);
        
        /// <summary>
        /// Only configures the activity: it sets up the expression environment and hooks up
        /// GetImplementation, and runs none of the workflow. The dictionary on the next line must
        /// be created before Implementation can be invoked, because GetImplementation copies it and
        /// the Dictionary copy constructor throws on null.
        /// </summary>
        public Main()
        {
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports let the VB expression texts use types without qualifying them. For
            // example, "Directory.GetFiles" resolves through System.IO and the MatchCollection
            // variables through System.Text.RegularExpressions. Removing an entry that an
            // expression relies on makes that expression fail to resolve.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>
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
                "System.Text.RegularExpressions",
                "System.Windows.Markup",
                "System.Xml",
                "System.Xml.Linq",
                "UiPath.Core",
                "UiPath.Core.Activities",
                "System.Linq.Expressions",
                "System.Runtime.Serialization",
                "System.Numerics",
            });
            // Assemblies searched when resolving the types named in expression texts. Each entry
            // gives only a simple name, with no version or key, so whichever loadable assembly has
            // that name is used.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>
            {
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("mscorlib"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationCore"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationFramework"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Activities"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Composition"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Core"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Drawing"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Text.RegularExpressions"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xaml"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("WindowsBase"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Console"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Memory"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics"),
                },
            });
            // Implementation is a delegate, so the tree is not built here. The workflow runtime
            // calls GetImplementation when it needs the body, and each call produces a new tree
            // together with a new IdRefDictionary.
            this.Implementation = this.GetImplementation;
            // Registers a Namespace_5rg47unzu3.Main_Expressions instance, built with this
            // activity, as the compiled-expression root for the implementation. The
            // VisualBasicValue and VisualBasicReference texts below are therefore served through
            // that object. An expression text edited here has to match an entry that the root
            // object can supply.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_5rg47unzu3.Main_Expressions(this));
        }
        
        /// <summary>
        /// Returns the root Sequence of the workflow: select a folder, list its files, loop over
        /// them, then show the cumulative page count. Every node is wrapped in Init, so the
        /// node-to-id map is filled while the tree is built.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Starts from a copy of the constructor's map so that ids recorded in the constructor
            // survive. A fresh copy per call also keeps a second build from hitting duplicate
            // keys, since Dictionary.Add throws on a key already present.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Holds the reader built for the current file in each iteration. The value is
            // overwritten on every pass and is never carried over from one file to the next.
            System.Activities.Variable<System.IO.StreamReader> streamReaderVariable = new System.Activities.Variable<System.IO.StreamReader>();
            streamReaderVariable.Name = "streamReader";
            streamReaderVariable.Modifiers = System.Activities.VariableModifiers.None;
            // Holds the matches for the current file. Its Count serves as that file's page count,
            // both in the If test and in the running sum.
            System.Activities.Variable<System.Text.RegularExpressions.MatchCollection> nombrePagesVariable = new System.Activities.Variable<System.Text.RegularExpressions.MatchCollection>();
            nombrePagesVariable.Name = "nombrePages";
            nombrePagesVariable.Modifiers = System.Activities.VariableModifiers.None;
            // Filled by the SelectFolder step. Directory.GetFiles then reads it as the folder to
            // scan.
            System.Activities.Variable<string> repertoireTravailVariable = new System.Activities.Variable<string>();
            repertoireTravailVariable.Name = "repertoireTravail";
            repertoireTravailVariable.Modifiers = System.Activities.VariableModifiers.None;
            // Holds the full paths returned by Directory.GetFiles. Only files directly in the
            // folder are listed; files inside subfolders are not.
            System.Activities.Variable<string[]> listeFichiersVariable = new System.Activities.Variable<string[]>();
            listeFichiersVariable.Name = "listeFichiers";
            listeFichiersVariable.Modifiers = System.Activities.VariableModifiers.None;
            System.Activities.Variable<string> nomFichierPDFVariable = new System.Activities.Variable<string>();
            nomFichierPDFVariable.Name = "nomFichierPDF";
            nomFichierPDFVariable.Modifiers = System.Activities.VariableModifiers.None;
            // Starts at 0 through the Literal default. It is raised by 1 at the end of every
            // iteration, so after a folder of 3 files it holds 3.
            System.Activities.Variable<int> numeroFichierVariable = new System.Activities.Variable<int>
            {
                Default = new System.Activities.Expressions.Literal<System.Int32>
                {
                    Value = 0,
                    Result = null,
                    DisplayName = "Literal<Int32>",
                },
            };
            numeroFichierVariable.Name = "numeroFichier";
            numeroFichierVariable.Modifiers = System.Activities.VariableModifiers.None;
            // Running sum of page counts, starting at 0. It is declared on the outer sequence, so
            // it keeps its value across iterations instead of being reset for each file.
            System.Activities.Variable<int> cumulPagesVariable = new System.Activities.Variable<int>
            {
                Default = new System.Activities.Expressions.Literal<System.Int32>
                {
                    Value = 0,
                    Result = null,
                    DisplayName = "Literal<Int32>",
                },
            };
            cumulPagesVariable.Name = "cumulPages";
            cumulPagesVariable.Modifiers = System.Activities.VariableModifiers.None;
            // The loop body as a one-argument delegate. Its argument, named "item", is the current
            // element of listeFichiers, and the body's expressions refer to it by that name.
            System.Activities.ActivityAction<object> actionWithItem = new System.Activities.ActivityAction<object>();
            System.Activities.DelegateInArgument<object> delegateItem = new System.Activities.DelegateInArgument<object>();
            delegateItem.Name = "item";
            actionWithItem.Argument = delegateItem;
            actionWithItem.DisplayName = "ActivityAction`1";
            System.Activities.ActivityAction<object> foreachBodyAction = actionWithItem;
            // Per-file steps, run in order: take the file name, build the reader, compute the
            // matches, report and accumulate when there is at least one match, then count the
            // file.
            System.Activities.Statements.Sequence loopBodySequence = new System.Activities.Statements.Sequence();
            // The loop runs over object items, so each path string reaches the body as an object.
            // item.ToString turns it back into the path string stored in nomFichierPDF.
            loopBodySequence.Activities.Add((System.Activities.Statements.Assign)Init(new System.Activities.Statements.Assign
            {
                To = new System.Activities.OutArgument<System.String>
                {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>
                    {
                        ExpressionText = "nomFichierPDF",
                        Result = null,
                        DisplayName = "VisualBasicReference<String>",
                    },
                    EvaluationOrder = -1,
                },
                Value = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("item.ToString")),
                DisplayName = "Détermination nom fichier en cours",
            }, "Assign_9"));
            // Builds the reader from an expression text read from the resources under key rv27.
            // This step must come after the file name is assigned and before the match step, which
            // depends on it.
            loopBodySequence.Activities.Add((System.Activities.Statements.Assign)Init(new System.Activities.Statements.Assign
            {
                To = new System.Activities.OutArgument<System.IO.StreamReader>
                {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.IO.StreamReader>
                    {
                        ExpressionText = "streamReader",
                        Result = null,
                        DisplayName = "VisualBasicReference<StreamReader>",
                    },
                    EvaluationOrder = -1,
                },
                Value = new System.Activities.InArgument<System.IO.StreamReader>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.IO.StreamReader>(_rm.GetString("rv27"))),
                DisplayName = "Initialisation du StreamReader",
            }, "Assign_1"));
            // Computes the match collection from the expression text under resource key rv30. The
            // If test and the cumulPages sum both depend on the result, so this step must precede
            // them.
            loopBodySequence.Activities.Add((System.Activities.Statements.Assign)Init(new System.Activities.Statements.Assign
            {
                To = new System.Activities.OutArgument<System.Text.RegularExpressions.MatchCollection>
                {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Text.RegularExpressions.MatchCollection>
                    {
                        ExpressionText = "nombrePages",
                        Result = null,
                        DisplayName = "VisualBasicReference<MatchCollection>",
                    },
                    EvaluationOrder = -1,
                },
                Value = new System.Activities.InArgument<System.Text.RegularExpressions.MatchCollection>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Text.RegularExpressions.MatchCollection>(_rm.GetString("rv30"))),
                DisplayName = "Calcul du nombre de pages du fichier PDF en cours",
            }, "Assign_3"));
            // Files with zero matches take the empty Else branch: they show no message and add
            // nothing to the total. For example, match counts of 4, 0 and 2 show two messages and
            // leave cumulPages at 6.
            loopBodySequence.Activities.Add((System.Activities.Statements.If)Init(new System.Activities.Statements.If
            {
                Condition = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>("nombrePages.Count>0"),
                Then = (System.Activities.Statements.Sequence)Init(new System.Activities.Statements.Sequence
                {
                    Activities = 
                    {
                        (UiPath.Core.Activities.MessageBox)Init(new UiPath.Core.Activities.MessageBox
                        {
                            Text = new System.Activities.InArgument<System.Object>
                            {
                                Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv33")),
                            },
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                            {
                                Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                {
                                    Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"),
                                    Result = null,
                                    DisplayName = "Literal<TimeSpan>",
                                },
                                EvaluationOrder = -1,
                            },
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>
                            {
                                Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>
                                {
                                    Value = UiPath.Core.Activities.ButtonOptions.OK,
                                    Result = null,
                                    DisplayName = "Literal<ButtonOptions>",
                                },
                                EvaluationOrder = -1,
                            },
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>
                            {
                                Expression = new System.Activities.Expressions.Literal<System.Boolean>
                                {
                                    Value = true,
                                    Result = null,
                                    DisplayName = "Literal<Boolean>",
                                },
                                EvaluationOrder = -1,
                            },
                            ChosenButton = null,
                            DisplayName = "Affichage du nombre de pages du fichier PDF",
                        }, "MessageBox_8"),
                        (System.Activities.Statements.Assign)Init(new System.Activities.Statements.Assign
                        {
                            To = new System.Activities.OutArgument<System.Int32>
                            {
                                Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>
                                {
                                    ExpressionText = "cumulPages",
                                    Result = null,
                                    DisplayName = "VisualBasicReference<Int32>",
                                },
                                EvaluationOrder = -1,
                            },
                            Value = new System.Activities.InArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>("cumulPages +nombrePages.Count")),
                            DisplayName = "Calcul de cumulPages",
                        }, "Assign_11"),
                    },
                    DisplayName = "Affichage nombre de pages du document et cumul",
                }, "Sequence_3"),
                Else = (System.Activities.Statements.Sequence)Init(new System.Activities.Statements.Sequence
                {
                    DisplayName = "Else",
                }, "Sequence_4"),
                DisplayName = "Test si document PDF non vide",
            }, "If_1"));
            // This step sits after the If and outside both branches, so it counts every file,
            // including those with zero matches.
            loopBodySequence.Activities.Add((System.Activities.Statements.Assign)Init(new System.Activities.Statements.Assign
            {
                To = new System.Activities.OutArgument<System.Int32>
                {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>
                    {
                        ExpressionText = "numeroFichier",
                        Result = null,
                        DisplayName = "VisualBasicReference<Int32>",
                    },
                    EvaluationOrder = -1,
                },
                Value = new System.Activities.InArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>("numeroFichier + 1")),
                DisplayName = "Incrémentation de numeroFichier",
            }, "Assign_7"));
            loopBodySequence.DisplayName = "Corps de la boucle ForEach";
            // Attaches the per-file sequence as the delegate handler. The ForEach step below runs
            // it once for each element of listeFichiers.
            foreachBodyAction.Handler = (System.Activities.Statements.Sequence)Init(loopBodySequence, "Sequence_2");
            // The outer sequence owns all seven variables, which are visible to every nested step,
            // including the loop body.
            System.Activities.Statements.Sequence mainSequence = new System.Activities.Statements.Sequence();
            mainSequence.Variables.Add(streamReaderVariable);
            mainSequence.Variables.Add(nombrePagesVariable);
            mainSequence.Variables.Add(repertoireTravailVariable);
            mainSequence.Variables.Add(listeFichiersVariable);
            mainSequence.Variables.Add(nomFichierPDFVariable);
            mainSequence.Variables.Add(numeroFichierVariable);
            mainSequence.Variables.Add(cumulPagesVariable);
            // Runs first and stores the chosen folder path in repertoireTravail, which the next
            // step reads.
            mainSequence.Activities.Add((UiPath.Core.Activities.SelectFolder)Init(new UiPath.Core.Activities.SelectFolder
            {
                SelectedFolder = new System.Activities.OutArgument<System.String>
                {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>
                    {
                        ExpressionText = "repertoireTravail",
                        Result = null,
                        DisplayName = "VisualBasicReference<String>",
                    },
                    EvaluationOrder = -1,
                },
                DisplayName = "Sélection du répertoire des documents",
            }, "SelectFolder_1"));
            // Directory.GetFiles applies no file-type filter, so every file in the folder goes
            // through the loop body. A null or empty folder path makes GetFiles throw, and the
            // workflow stops here.
            mainSequence.Activities.Add((System.Activities.Statements.Assign)Init(new System.Activities.Statements.Assign
            {
                To = new System.Activities.OutArgument<System.String[]>
                {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string[]>
                    {
                        ExpressionText = "listeFichiers",
                        Result = null,
                        DisplayName = "VisualBasicReference<String[]>",
                    },
                    EvaluationOrder = -1,
                },
                Value = new System.Activities.InArgument<System.String[]>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String[]>("Directory.GetFiles(repertoireTravail)")),
                DisplayName = "Construction de la liste des fichiers",
            }, "Assign_4"));
            // Iterates over listeFichiers through the non-generic IEnumerable view. The display
            // name comes from resource key rv47. An empty folder means zero iterations, and the
            // final message then reports 0.
            mainSequence.Activities.Add((UiPath.Core.Activities.ForEach<System.Object>)Init(new UiPath.Core.Activities.ForEach<System.Object>
            {
                Values = new System.Activities.InArgument<System.Collections.IEnumerable>
                {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>("listeFichiers"),
                },
                Body = foreachBodyAction,
                Condition = null,
                MaxIterations = null,
                CurrentIndex = null,
                DisplayName = _rm.GetString("rv47"),
            }, "ForEach`1_1"));
            // Runs once after the loop ends. It shows the accumulated total, for example "Nombre
            // de pages cumulé : 6" for counts of 4, 0 and 2. The box offers only an OK button and
            // is set TopMost.
            mainSequence.Activities.Add((UiPath.Core.Activities.MessageBox)Init(new UiPath.Core.Activities.MessageBox
            {
                Text = new System.Activities.InArgument<System.Object>
                {
                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Nombre de pages cumulé : \" + cumulPages.ToString"),
                },
                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                {
                    Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                    {
                        Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"),
                        Result = null,
                        DisplayName = "Literal<TimeSpan>",
                    },
                    EvaluationOrder = -1,
                },
                Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>
                {
                    Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>
                    {
                        Value = UiPath.Core.Activities.ButtonOptions.OK,
                        Result = null,
                        DisplayName = "Literal<ButtonOptions>",
                    },
                    EvaluationOrder = -1,
                },
                Caption = null,
                TopMost = new System.Activities.InArgument<System.Boolean>
                {
                    Expression = new System.Activities.Expressions.Literal<System.Boolean>
                    {
                        Value = true,
                        Result = null,
                        DisplayName = "Literal<Boolean>",
                    },
                    EvaluationOrder = -1,
                },
                ChosenButton = null,
                DisplayName = "Affichage du nombre de pages cumulé",
            }, "MessageBox_10"));
            mainSequence.DisplayName = "Détermination nombre de pages";
            // The root sequence is registered through Init as well, so every node in the returned
            // tree has an entry in IdRefDictionary.
            return (System.Activities.Statements.Sequence)Init(mainSequence, "Sequence_1");
        }
        
        /// <summary>
        /// Map of node objects to id strings collected while the constructor runs.
        /// GetImplementation copies it as the starting content of IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }
        
        /// <summary>
        /// Records a node under an id in the constructor-time map and returns the same node. This
        /// lets it wrap an object initializer in a single expression.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws if the same node object is registered twice.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        
        /// <summary>
        /// Node-to-id map for the tree currently being built. It is replaced on every
        /// GetImplementation call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }
        
        /// <summary>
        /// Records each node with its id, such as "Assign_9" or "Sequence_1", and returns the node
        /// unchanged so that callers can cast it back. Registering one node object twice in a build
        /// makes Add throw an ArgumentException.
        /// </summary>
        private object Init(object node, string idRef)
        {
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
