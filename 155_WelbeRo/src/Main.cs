/*
 * Defines a workflow activity that reads sport names from an Excel sheet, offers them in a
 * drop-down dialog and shows the one picked. The constructor registers the namespaces and
 * assemblies that its VisualBasic expressions resolve against. It then points Implementation at
 * GetImplementation, which builds the activity tree each time the runtime asks for it. In that
 * tree, ReadRange fills tableSports from A1:A5 of the Sports sheet, an Assign turns column 0 into
 * the listeSports array, and a ForEach appends each name to the semicolon-separated
 * listeSports_V2. An InputDialog then offers those options and stores the choice in sportPrefere,
 * and a MessageBox shows it, each step reading the variable the previous one wrote.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.Linq;
using System.Net.Mail;
using System.Xml;
using System.Xml.Serialization;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Excel;
using UiPath.Excel.Activities;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Resources;
using Microsoft.VisualBasic.Activities;
using Microsoft.VisualBasic;

namespace WelbeRo
{
    /// <summary>
    /// A composite workflow activity: deriving from Activity, its behavior is whatever tree is
    /// returned through Implementation. The Category and Browsable attributes are component-model
    /// metadata that let designers list it under the WelbeRo group.
    /// </summary>
    [Category("WelbeRo")]
    [Browsable(true)]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Resource lookup keyed to the "WelbeRo.Main" base name in this assembly, so that
        /// embedded resource name must stay in step with the namespace and class name.
        /// </summary>
        private ResourceManager _rm = new System.Resources.ResourceManager("WelbeRo.Main", typeof(Main).Assembly);
        /// <summary>
        /// Sets up the metadata that expression resolution needs and hands the runtime a factory
        /// for the tree rather than building the tree here. The activity tree is therefore created
        /// only when GetImplementation is invoked, and each call builds a new one.
        /// </summary>
        public Main()
        {
            // This dictionary must exist before GetImplementation runs, because that method copies
            // it with the Dictionary copy constructor, which throws ArgumentNullException when
            // given null. It must also exist before any InitFromConstructor call, since that
            // method adds entries to it.
            this.ConstructorIdRefDictionary = new Dictionary<object, string>();
            // Lists the namespaces imported for the text expressions of the implementation.
            // Unqualified names in the VisualBasic expression strings, such as the DataTable type
            // of tableSports or the AsEnumerable call on it, resolve through these imports.
            // Removing a namespace that an expression relies on would leave that expression
            // unresolvable.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<String> { "GlobalConstantsNamespace", "GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "System.Xml.Serialization", "UiPath.Core", "UiPath.Core.Activities", "System.ComponentModel", "System.Runtime.Serialization", "UiPath.Excel", "UiPath.Platform.ResourceHandling", "UiPath.Excel.Activities", "System.Reflection", "System.Linq.Expressions", "UiPath.Excel.Activities.Business", "UiPath.Shared.Activities.Business" });
            // Pairs with the namespace list: these are the assemblies searched when resolving
            // types named in the expressions. A namespace import only helps if the assembly
            // defining it is listed here. For example, System.Data.DataSetExtensions supplies the
            // AsEnumerable call used on tableSports.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] { 
                new System.Activities.Expressions.AssemblyReference
                {
                    // AssemblyName parses each string as a display name carrying just the simple
                    // name. No entry in this list sets a version, culture or public key token.
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("mscorlib")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationCore")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Activities")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Core")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Drawing")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Memory")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xaml")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("WindowsBase")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Console")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("NPOI.Core")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.SqlClient")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections.Immutable")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq.Parallel")
                }, 
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq.Queryable")
                }}));
            // Assigns a delegate, not a tree: the workflow runtime invokes GetImplementation when
            // it needs the implementation. Every call constructs fresh activity objects and a
            // fresh IdRefDictionary.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Registers an instance of Main_Expressions, constructed with this activity, as the
            // compiled-expression root for the implementation tree. Doing it inside the
            // constructor means it is already in place before the runtime first calls
            // GetImplementation.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_1ix6ybsnk4.Main_Expressions(this));
        }
        /// <summary>
        /// Builds the whole activity tree bottom-up: variables first, then the loop body delegate,
        /// then the sequences that reference them. Each node is wrapped in Init so it is recorded
        /// with its id. Because new objects are returned on each call, no activity instance is
        /// shared between two builds.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Starts from a copy so that construction-time ids in ConstructorIdRefDictionary stay
            // untouched and each build gets its own map. Entries from an earlier build are dropped
            // rather than accumulated.
            this.IdRefDictionary = new Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Written by the InputDialog's Result and then read by the MessageBox text expression,
            // which appends it to "Sport préféré : ". No Default is set on it, so it only holds a
            // chosen value once the dialog has returned.
            var __Variable_1 = new System.Activities.Variable<string>
            {
                Name = "sportPrefere",
                Modifiers = System.Activities.VariableModifiers.None
            };
            // Holds the sports of the workbook's first column, assigned below from tableSports. It is
            // referenced by name from the ForEach Values expression.
            var __Variable_2 = new System.Activities.Variable<string[]>
            {
                Name = "listeSports",
                Modifiers = System.Activities.VariableModifiers.None
            };
            // Accumulates the drop-down options as one string. The loop body rewrites it on each
            // pass, and the InputDialog reads it as OptionsString, where semicolons separate the
            // choices. No Default is set, so it starts at the string type's default before the
            // loop runs.
            var __Variable_3 = new System.Activities.Variable<string>
            {
                Name = "listeSports_V2",
                Modifiers = System.Activities.VariableModifiers.None
            };
            // Receives the range read from the workbook: a header row, then one sport per row.
            var __Variable_4 = new System.Activities.Variable<System.Data.DataTable>
            {
                Name = "tableSports",
                Modifiers = System.Activities.VariableModifiers.None
            };
            // Loop body for the ForEach over listeSports: the DelegateInArgument named "sport"
            // receives the current element. The single Assign replaces listeSports_V2 with its old
            // value, a semicolon and that element. For example, if listeSports_V2 holds "Foot" and
            // sport is "Tennis", it becomes "Foot;Tennis", then "Foot;Tennis;Golf" on a next pass
            // with "Golf". The argument name must match the text "sport" used in the Value
            // expression.
            var __Final_1 = new System.Activities.ActivityAction<System.String>
            {
                Argument = new System.Activities.DelegateInArgument<System.String>
                {
                    Name = "sport"
                },
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                {
                    Activities = 
                    {
                        (System.Activities.Activity)Init(new System.Activities.Statements.Assign
                        {
                            To = new System.Activities.OutArgument<System.String>
                            {
                                EvaluationOrder = -1,
                                Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>
                                {
                                    ExpressionText = "listeSports_V2",
                                    DisplayName = "VisualBasicReference<String>",
                                    Result = null
                                }
                            },
                            Value = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("listeSports_V2 + \";\" + sport")),
                            DisplayName = "Set Variable Value"
                        }, "Assign_7")
                    },
                    DisplayName = "Corps de la boucle"
                }, "Sequence_7")
            };
            
            // The four variables are declared on the outermost sequence so every nested activity,
            // including the loop body delegate, can see them by name.
            var __Sequence_2 = new System.Activities.Statements.Sequence
            {
                Variables = 
                {
                    (System.Activities.Variable)__Variable_1, 
                    (System.Activities.Variable)__Variable_2, 
                    (System.Activities.Variable)__Variable_3, 
                    (System.Activities.Variable)__Variable_4
                },
                Activities = 
                {
                    (System.Activities.Activity)Init(new System.Activities.Statements.Sequence
                    {
                        Activities = 
                        {
                            (System.Activities.Activity)Init(new UiPath.Excel.Activities.ReadRange
                            {
                                Range = new System.Activities.InArgument<System.String>
                                {
                                    EvaluationOrder = -1,
                                    Expression = new System.Activities.Expressions.Literal<System.String>
                                    {
                                        Value = "A1:A5",
                                        DisplayName = "Literal<String>",
                                        Result = null
                                    }
                                },
                                WorkbookPath = new System.Activities.InArgument<System.String>
                                {
                                    EvaluationOrder = -1,
                                    Expression = new System.Activities.Expressions.Literal<System.String>
                                    {
                                        Value = "Sports.xlsx",
                                        DisplayName = "Literal<String>",
                                        Result = null
                                    }
                                },
                                WorkbookPathResource = null,
                                Password = null,
                                SheetName = new System.Activities.InArgument<System.String>
                                {
                                    EvaluationOrder = -1,
                                    Expression = new System.Activities.Expressions.Literal<System.String>
                                    {
                                        Value = "Sports",
                                        DisplayName = "Literal<String>",
                                        Result = null
                                    }
                                },
                                DataTable = new System.Activities.OutArgument<System.Data.DataTable>
                                {
                                    EvaluationOrder = -1,
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>
                                    {
                                        ExpressionText = "tableSports",
                                        DisplayName = "VisualBasicReference<DataTable>",
                                        Result = null
                                    }
                                },
                                AddHeaders = true,
                                PreserveFormat = false,
                                Workbook = null,
                                DisplayName = "Lecture des sports depuis un classeur Excel"
                            }, "ReadRange_1"), 
                            (System.Activities.Activity)Init(new System.Activities.Statements.Assign
                            {
                                To = new System.Activities.OutArgument<System.String[]>
                                {
                                    EvaluationOrder = -1,
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String[]>
                                    {
                                        ExpressionText = "listeSports",
                                        DisplayName = "VisualBasicReference<String[]>",
                                        Result = null
                                    }
                                },
                                Value = new System.Activities.InArgument<System.String[]>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String[]>("tableSports.AsEnumerable().Select(Function(ligne) ligne(0).ToString).ToArray")),
                                DisplayName = "Initialisation de la liste des sports"
                            }, "Assign_1"), 
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.ForEach<System.String>
                            {
                                Values = new System.Activities.InArgument<System.Collections.IEnumerable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>("listeSports")),
                                Body = __Final_1,
                                Condition = null,
                                MaxIterations = null,
                                CurrentIndex = null,
                                DisplayName = "Pour chaque sport"
                            }, "ForEach`1_2"), 
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.InputDialog
                            {
                                Title = new System.Activities.InArgument<System.String>
                                {
                                    EvaluationOrder = -1,
                                    Expression = new System.Activities.Expressions.Literal<System.String>
                                    {
                                        Value = "Sport préféré",
                                        DisplayName = "Literal<String>",
                                        Result = null
                                    }
                                },
                                Label = null,
                                Options = null,
                                OptionsString = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("listeSports_V2")),
                                IsPassword = false,
                                TopMost = new System.Activities.InArgument<System.Boolean>
                                {
                                    EvaluationOrder = -1,
                                    Expression = new System.Activities.Expressions.Literal<System.Boolean>
                                    {
                                        Value = false,
                                        DisplayName = "Literal<Boolean>",
                                        Result = null
                                    }
                                },
                                Result = new System.Activities.OutArgument<System.String>
                                {
                                    EvaluationOrder = -1,
                                    Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>
                                    {
                                        ExpressionText = "sportPrefere",
                                        DisplayName = "VisualBasicReference<String>",
                                        Result = null
                                    }
                                },
                                DisplayName = "Liste déroulante"
                            }, "InputDialog_2"), 
                            (System.Activities.Activity)Init(new UiPath.Core.Activities.MessageBox
                            {
                                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>
                                {
                                    EvaluationOrder = -1,
                                    Expression = new System.Activities.Expressions.Literal<System.TimeSpan>
                                    {
                                        Value = System.TimeSpan.Parse("00:00:00"),
                                        DisplayName = "Literal<TimeSpan>",
                                        Result = null
                                    }
                                },
                                Buttons = null,
                                Caption = null,
                                Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"Sport préféré : \" + sportPrefere.ToString")),
                                TopMost = null,
                                ChosenButton = null,
                                DisplayName = "Affichage du sport préféré"
                            }, "MessageBox_1")
                        },
                        DisplayName = "Choix d'un sport dans une liste déroulante"
                    }, "Sequence_2")
                },
                DisplayName = "Choix d'un sport dans une liste déroulante"
            };
            // The root sequence runs one child, whose steps execute strictly in order: ReadRange
            // fills tableSports, the Assign builds listeSports, the ForEach builds listeSports_V2,
            // the dialog sets sportPrefere and the MessageBox reads it. Moving a step ahead of its
            // producer would leave it reading an unset variable. With AddHeaders true, row 1 of
            // A1:A5 becomes the column header, so at most four sports, from A2 to A5, reach the
            // array through ligne(0).
            return (System.Activities.Activity) Init(__Sequence_2, "Sequence_1");
        }
        /// <summary>
        /// Ids of nodes registered at construction time through InitFromConstructor. The keys are
        /// the node objects themselves, compared with the node type's own Equals and GetHashCode.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Adds the node under its id and returns the same node, so a construction expression can
        /// be wrapped inline and still yield the object. Casting the result back to the node's type
        /// is left to the caller.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node is registered twice and
            // ArgumentNullException for a null node, so each node can carry only one id.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Per-build map from each node wrapped by Init to its id string, such as "ReadRange_1". It
        /// is replaced wholesale at the start of every GetImplementation call.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Same pattern as InitFromConstructor but writing to IdRefDictionary, which
        /// GetImplementation must have created first; called on a null dictionary, it would throw
        /// NullReferenceException. Nested Init calls run innermost first, so "Assign_7" is added
        /// before "Sequence_7" and "Sequence_1" is added last.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Registering the same node object twice throws ArgumentException. Ids are stored as
            // values, so two different nodes could share an id string without error.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
