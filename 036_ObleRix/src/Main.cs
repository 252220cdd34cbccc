/*
 * Builds a workflow activity whose behavior is an activity tree assembled in code rather than
 * loaded from markup. The constructor registers the namespaces, assembly references and
 * compiled-expression root that the tree's Visual Basic expressions need, then hands the framework
 * GetImplementation as a lazy builder. When invoked, GetImplementation produces a sequence that
 * attaches to an Edge browser window, extracts a web TABLE into the dataTablePersonnes variable,
 * deletes Personnes.csv, appends one line per extracted row to that file and ends with a message
 * box. Selectors, the URL, extraction settings and expression texts are read by key from the
 * ResourceManager in _rm. The activities wrapped in Init are recorded against id strings in
 * IdRefDictionary, which is rebuilt from ConstructorIdRefDictionary on each build.
 */
using System;
using System.Collections.Generic;
using System.Threading;
using System.Runtime.CompilerServices;
using System.ComponentModel;
using System.Reflection;
using System.Windows.Markup;
using System.IO;
using System.Activities;
using GlobalVariablesNamespace;
using System.Activities.Expressions;
using System.Data;
using System.Net.Mail;
using UiPath.Core.Activities;
using UiPath.Core;
using GlobalConstantsNamespace;
using UiPath.Platform.ObjectLibrary;
using UiPath.UIAutomationNext.Enums;
using System.Drawing;
using UiPath.UIAutomationNext.Activities;
using UiPath.UIAutomationNext.Models.ExtractData;
using UiPath.DataTableUtilities;
using UiPath.UIAutomationNext;
using UiPath.UIAutomationNext.Models;
using UiPath.UIAutomationNext.Activities.Api;
using UiPath.UIAutomationNext.Models.CV;
using UiPath.UIAutomationNext.Models.GetElevationForAppResult;
using UiPath.UIAutomationNext.Models.GetAppsResult;
using UiPath.Platform.ResourceHandling;
using UiPath.Shared.Activities;
using Microsoft.VisualBasic.Activities;
using System.Xml.Serialization;
namespace ObleRix
{
    /// <summary>
    /// These attributes make the activity visible in property and toolbox browsers that honor
    /// BrowsableAttribute, grouped under the "ObleRix" category. They only describe the class to
    /// designers and do not change how the activity runs.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("ObleRix")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Looks up strings from the manifest resource named "ObleRix.Main" in the assembly that
        /// contains this class. The keys passed to GetString below (rv11, rv14, rv18, rv20, rv32,
        /// rv36, rv42) must exist in that resource set. A missing key returns null, and that null
        /// then flows into the selector, URL or expression property that uses it. Renaming the
        /// class or moving it to another assembly changes neither this base name nor the lookup, so
        /// the resource file name has to follow this string.
        /// </summary>
        private global::System.Resources.ResourceManager _rm = new global::System.Resources.ResourceManager("ObleRix.Main", typeof(Main).Assembly);
        
        /// <summary>
        /// Runs once per instance and only prepares metadata; no activity tree is built here. The
        /// order matters: ConstructorIdRefDictionary must exist before the framework calls
        /// GetImplementation, because that method copies it. The namespace list, the reference list
        /// and the compiled-expression root must all be attached before the tree is first
        /// requested.
        /// </summary>
        public Main()
        {
            // Starts empty, and nothing in the constructor adds to it. The copy made in
            // GetImplementation therefore begins with no entries unless InitFromConstructor is
            // called elsewhere before the tree is built.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Attaches the import list used to resolve unqualified names in the implementation's
            // text expressions. For example, the VisualBasicValue<DataTable> in the loop can name
            // DataTable only because "System.Data" is here. Removing an entry can make an
            // expression that relies on it fail to resolve. That entry also covers the
            // resource-held texts read through rv32 and rv36.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(new string[] {
                    "System.Activities",
                    "System.Activities.Statements",
                    "System.Activities.Expressions",
                    "System.Activities.Validation",
                    "System.Activities.XamlIntegration",
                    "Microsoft.VisualBasic",
                    "Microsoft.VisualBasic.Activities",
                    "System",
                    "System.Collections",
                    "System.Collections.Generic",
                    "System.Collections.ObjectModel",
                    "System.Data",
                    "System.Diagnostics",
                    "System.Drawing",
                    "System.IO",
                    "System.Linq",
                    "System.Net.Mail",
                    "System.Xml",
                    "System.Xml.Linq",
                    "UiPath.Core",
                    "UiPath.Core.Activities",
                    "System.Windows.Markup",
                    "System.Runtime.Serialization",
                    "UiPath.UIAutomationNext.Enums",
                    "UiPath.UIAutomationCore.Contracts",
                    "UiPath.UIAutomationNext.Models",
                    "UiPath.UIAutomationNext.Activities",
                    "UiPath.Shared.Activities",
                    "UiPath.Platform.ObjectLibrary",
                    "UiPath.Platform.SyncObjects",
                    "System.ComponentModel",
                    "System.Xml.Serialization",
                    "UiPath.UIAutomationNext.Models.ExtractData",
                    "UiPath.DataTableUtilities",
                    "System.Reflection",
                    "UiPath.Platform.ResourceHandling",
                    "GlobalVariablesNamespace",
                    "GlobalConstantsNamespace",
                    "System.Linq.Expressions"}));
            // Attaches the assemblies searched when text expressions are resolved, alongside the
            // namespace list above. A namespace only helps if the assembly defining its types is
            // also listed. Adding a namespace that lives in an unlisted assembly therefore needs a
            // matching AssemblyReference here.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
                    new System.Activities.Expressions.AssemblyReference() {
                            // Each entry is built from a simple name only, with no version,
                            // culture or public key token. Matching against loaded assemblies
                            // therefore goes by name alone.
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
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("Studio.Generated.TypedDataTable1")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("Studio.Generated.TypedDataTable2")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data.SqlClient")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Console")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("Studio.Generated.TypedDataTable4")},
                    new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")}}));
            // The framework invokes this delegate when it needs the activity's body, typically
            // while caching metadata before the first run. Each invocation produces a brand-new
            // tree through GetImplementation, so nothing is shared between builds except the
            // fields of this instance.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Registers a Main_Expressions instance, constructed over this activity, as the
            // compiled-expression root for the implementation. The Visual Basic expressions in the
            // tree are evaluated through this root rather than parsed at run time, so it has to
            // stay consistent with the expression texts used in GetImplementation.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_23l2f7wdrr.Main_Expressions(this));
        }
        
        /// <summary>
        /// Builds the whole tree bottom-up. The shared UI target and the per-row loop body are
        /// created first as locals, because later initializers reference them. Then the outer
        /// sequence is returned, with the application card, the extraction, the file deletion, the
        /// row loop and the message box nested inside it. Because C# evaluates an inner object
        /// initializer before the outer Init call finishes, nodes are registered innermost first.
        /// For example, AppendLine_1 is recorded before Sequence_8. Later, NExtractDataGeneric`1_3,
        /// DeleteFileX_1, ForEachRow_1 and MessageBox_1 precede Sequence_7, then
        /// NApplicationCard_6, and finally Sequence_1.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Creates a fresh copy on every build rather than reusing the previous dictionary.
            // This matters because Init uses Dictionary.Add, which throws on a duplicate key. With
            // a new dictionary per call, a second build starts clear, and entries from the
            // constructor dictionary are carried over without altering it.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Describes the on-screen element that the extraction reads: a web element matched by
            // the full selector "<webctrl tag='TABLE' />" inside the window picked by the rv18
            // scope selector, found through the selector step alone. Its scope selector and
            // BrowserURL use the same keys, rv18 and rv20, as the application card's TargetApp,
            // which keeps the target tied to the window the card attaches to. The
            // DesignTimeRectangle string is parsed with the invariant converter as x, y, width,
            // height. For example, "500, 108, 936, 408" gives a box at (500, 108) that is 936 wide
            // and 408 high, independent of the machine's list separator.
            UiPath.UIAutomationNext.TargetAnchorable tableTarget = new UiPath.UIAutomationNext.TargetAnchorable() {
                    ElementVisibilityArgument = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NElementVisibility>() {
                            Expression = new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NElementVisibility>() {
                                    Value = UiPath.UIAutomationNext.Enums.NElementVisibility.Interactive,
                                    DisplayName = "Literal<NElementVisibility>",
                                },
                        },
                    IsResponsive = false,
                    InformativeScreenshot = "fe42f325c2c4512f3fa55ef08410de9e.png",
                    ScopeSelectorArgument = new System.Activities.InArgument<string>() {
                            Expression = new System.Activities.Expressions.Literal<string>() {
                                    Value = _rm.GetString("rv18"),
                                    DisplayName = "Literal<String>",
                                },
                        },
                    WaitForReadyArgument = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NWaitForReady>() {
                            Expression = new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NWaitForReady>() {
                                    Value = UiPath.UIAutomationNext.Enums.NWaitForReady.Interactive,
                                    DisplayName = "Literal<NWaitForReady>",
                                },
                        },
                    BrowserURL = _rm.GetString("rv20"),
                    SelectionStrategy = default(UiPath.UIAutomationNext.Enums.SelectorStrategy),
                    PositioningType = default(UiPath.UIAutomationNext.Enums.NPositioningMatchType),
                    DesignTimeScaleFactor = 0d,
                    Version = UiPath.UIAutomationNext.Enums.NTargetVersion.V6,
                    FullSelectorArgument = new System.Activities.InArgument<string>() {
                            Expression = new System.Activities.Expressions.Literal<string>() {
                                    Value = "<webctrl tag='TABLE' />",
                                    DisplayName = "Literal<String>",
                                },
                        },
                    SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector,
                    TargetType = default(UiPath.UIAutomationNext.Enums.TargetType),
                    FuzzyAccuracy = 0.5,
                    FuzzyMatches = 100,
                    DesignTimeRectangle = ((System.Drawing.Rectangle)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFromInvariantString("500, 108, 936, 408")),
                    IsNativeTextCaseSensitive = false,
                    ElementType = default(UiPath.UIAutomationNext.Enums.UIElementType),
                    SemanticElementType = default(UiPath.UIAutomationNext.Enums.NSemanticElementType),
                    CvType = default(UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType),
                    Guid = "643bed8f-c549-49fe-bb6f-e4b8da7e449d",
                };
            // Declares the loop body as a delegate taking one DataRow. The row is exposed to the
            // handler under the name "personne". Expressions inside the handler, such as the
            // resource text behind rv32, can refer to the current row only through that exact
            // name, so renaming it breaks them.
            System.Activities.ActivityAction<System.Data.DataRow> rowBody = new System.Activities.ActivityAction<System.Data.DataRow>() {
                    Argument = new System.Activities.DelegateInArgument<System.Data.DataRow>() {
                            Name = "personne",
                        },
                    DisplayName = "ActivityAction`1",
                };
            // Assigns the handler after the action object exists, so the same rowBody instance can
            // be passed to ForEachRow.Body below. The wrapping sequence is recorded as Sequence_8
            // only after its AppendLine child has been recorded.
            rowBody.Handler = ((System.Activities.Statements.Sequence)(this.Init(((System.Activities.Statements.Sequence)new System.Activities.Statements.Sequence() {
                    // Holds a single step, so each iteration performs exactly one file append and
                    // nothing else. Any per-row work added here runs once for every row of the
                    // extracted table.
                    Activities = {
                        ((UiPath.Core.Activities.AppendLine)(this.Init(((UiPath.Core.Activities.AppendLine)new UiPath.Core.Activities.AppendLine() {
                                    // Uses the same relative literal as the DeleteFileX step, so
                                    // deletion and appends hit the same file. A relative path
                                    // resolves against the process's current directory, so both
                                    // steps depend on that directory being the same. The Text
                                    // argument is a Visual Basic expression read from resource
                                    // rv32 and evaluated once per row. For example, a table of
                                    // three rows produces three appended lines.
                                    FileName = new System.Activities.InArgument<string>() {
                                            Expression = new System.Activities.Expressions.Literal<string>() {
                                                    Value = "Personnes.csv",
                                                    DisplayName = "Literal<String>",
                                                },
                                        },
                                    File = null,
                                    Encoding = null,
                                    Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(_rm.GetString("rv32"))),
                                    UseDefaultEncoding = new System.Activities.InArgument<bool>() {
                                            Expression = new System.Activities.Expressions.Literal<bool>() {
                                                    Value = false,
                                                    DisplayName = "Literal<Boolean>",
                                                },
                                        },
                                    ContinueOnError = null,
                                    DisplayName = "Ajout enregistrement dans fichier CSV",
                                }), "AppendLine_1"))),
                    },
                    DisplayName = "Corps",
                }), "Sequence_8")));
            // Returns the root sequence; its only direct child is the application card. Everything
            // else runs inside the card's body, so all steps execute while attached to the browser
            // window described by TargetApp.
            return ((System.Activities.Statements.Sequence)(this.Init(((System.Activities.Statements.Sequence)new System.Activities.Statements.Sequence() {
                    // Declared at the root so that it is in scope for every nested activity,
                    // including the row loop and its body. A variable declared lower down would
                    // not be visible to siblings outside its own sequence.
                    Variables = {new System.Activities.Variable<System.Data.DataTable4>() {
                                // The extraction writes to this variable and the loop reads it,
                                // both through Visual Basic expression text that names it as
                                // "dataTablePersonnes". Renaming the variable means changing those
                                // two expression strings to match.
                                Name = "dataTablePersonnes",
                                Modifiers = System.Activities.VariableModifiers.None,
                            }},
                    Activities = {
                        ((UiPath.UIAutomationNext.Activities.NApplicationCard)(this.Init(((UiPath.UIAutomationNext.Activities.NApplicationCard)new UiPath.UIAutomationNext.Activities.NApplicationCard() {
                                    // The card attaches to an existing Edge window that matches
                                    // the rv18 selector and rv20 URL, in single-window attach
                                    // mode, and runs its body with interaction through the
                                    // debugger API. Its OCR engine delegate declares an Image
                                    // argument, and its Body delegate receives session data as
                                    // "WSSessionData". The body's sequence holds the actual work.
                                    // TargetApp's Area string parses, like the target rectangle,
                                    // as x=-8, y=-8, width=1936, height=1048.
                                    OCREngine = new System.Activities.ActivityFunc<System.Drawing.Image, System.Collections.Generic.IEnumerable<System.Collections.Generic.KeyValuePair<System.Drawing.Rectangle, string>>>() {
                                            Argument = new System.Activities.DelegateInArgument<System.Drawing.Image>() {
                                                    Name = "Image",
                                                },
                                            DisplayName = "ActivityFunc`2",
                                        },
                                    Body = new System.Activities.ActivityAction<object>() {
                                            Argument = new System.Activities.DelegateInArgument<object>() {
                                                    Name = "WSSessionData",
                                                },
                                            DisplayName = "ActivityAction`1",
                                            Handler = ((System.Activities.Statements.Sequence)(this.Init(((System.Activities.Statements.Sequence)new System.Activities.Statements.Sequence() {
                                                    // The order of these four steps is load-bearing.
                                                    // Extraction must fill dataTablePersonnes before the
                                                    // loop reads it. The CSV file is deleted before the
                                                    // loop so the appends start from a missing file
                                                    // instead of adding lines after an earlier run's
                                                    // content. The message box comes last, so it appears
                                                    // only after every row has been written.
                                                    Activities = {
                                                        ((UiPath.UIAutomationNext.Activities.NExtractDataGeneric<System.Data.DataTable4>)(this.Init(((UiPath.UIAutomationNext.Activities.NExtractDataGeneric<System.Data.DataTable4>)new UiPath.UIAutomationNext.Activities.NExtractDataGeneric<System.Data.DataTable4>() {
                                                                    // Extraction results go to dataTablePersonnes
                                                                    // through a VisualBasicReference; the column layout
                                                                    // comes from resource rv11 and further settings from
                                                                    // rv14. ContinueOnError is false, so a failed
                                                                    // extraction faults the card instead of moving on to
                                                                    // delete the file and loop over an unset table. Its
                                                                    // ScopeIdentifier carries the same value as the
                                                                    // card's ScopeGuid; the two strings have to stay
                                                                    // identical for the extraction to belong to this
                                                                    // card.
                                                                    AppendResults = false,
                                                                    InputDataTable = null,
                                                                    ExtractedData = new System.Activities.OutArgument<System.Data.DataTable4>() {
                                                                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable4>() {
                                                                                    ExpressionText = "dataTablePersonnes",
                                                                                    DisplayName = "VisualBasicReference<DataTable4>",
                                                                                },
                                                                        },
                                                                    ExtractMetadata = new System.Activities.InArgument<string>() {
                                                                            Expression = new System.Activities.Expressions.Literal<string>() {
                                                                                    Value = _rm.GetString("rv11"),
                                                                                    DisplayName = "Literal<String>",
                                                                                },
                                                                        },
                                                                    LimitExtractionTo = UiPath.UIAutomationNext.Models.ExtractData.LimitType.Rows,
                                                                    MaximumResults = new System.Activities.InArgument<int>() {
                                                                            Expression = new System.Activities.Expressions.Literal<int>() {
                                                                                    Value = 0,
                                                                                    DisplayName = "Literal<Int32>",
                                                                                },
                                                                        },
                                                                    NextLink = null,
                                                                    InteractionMode = null,
                                                                    DelayBetweenPages = null,
                                                                    InUiElement = null,
                                                                    OutUiElement = null,
                                                                    ExtractDataSettings = new System.Activities.InArgument<string>() {
                                                                            Expression = new System.Activities.Expressions.Literal<string>() {
                                                                                    Value = _rm.GetString("rv14"),
                                                                                    DisplayName = "Literal<String>",
                                                                                },
                                                                        },
                                                                    Timeout = null,
                                                                    DelayAfter = null,
                                                                    DelayBefore = null,
                                                                    Target = tableTarget,
                                                                    ContinueOnError = new System.Activities.InArgument<bool>() {
                                                                            Expression = new System.Activities.Expressions.Literal<bool>() {
                                                                                    Value = false,
                                                                                    DisplayName = "Literal<Boolean>",
                                                                                },
                                                                        },
                                                                    ScopeIdentifier = "101dd343-c7a7-44d5-b128-2f927e5be4c8",
                                                                    InScope = null,
                                                                    Version = UiPath.UIAutomationNext.Enums.NActivityVersion.V5,
                                                                    HealingAgentBehavior = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NChildHealingAgentBehavior>() {
                                                                            Expression = new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NChildHealingAgentBehavior>() {
                                                                                    Value = default(UiPath.UIAutomationNext.Enums.NChildHealingAgentBehavior),
                                                                                    DisplayName = "Literal<NChildHealingAgentBehavior>",
                                                                                },
                                                                        },
                                                                    DisplayName = "Extract Table Data 'Table des 'personnes'NO…'",
                                                                }), "NExtractDataGeneric`1_3"))),
                                                        ((UiPath.Core.Activities.DeleteFileX)(this.Init(((UiPath.Core.Activities.DeleteFileX)new UiPath.Core.Activities.DeleteFileX() {
                                                                    // The path literal must stay identical to the
                                                                    // FileName used by the AppendLine in the row body.
                                                                    // If the two diverge, old content in the appended
                                                                    // file is no longer removed before each run.
                                                                    Path = new System.Activities.InArgument<string>() {
                                                                            Expression = new System.Activities.Expressions.Literal<string>() {
                                                                                    Value = "Personnes.csv",
                                                                                    DisplayName = "Literal<String>",
                                                                                },
                                                                        },
                                                                    DisplayName = "Suppression du fichier CSV 'Personnes.csv'",
                                                                }), "DeleteFileX_1"))),
                                                        ((UiPath.Core.Activities.ForEachRow)(this.Init(((UiPath.Core.Activities.ForEachRow)new UiPath.Core.Activities.ForEachRow() {
                                                                    // Iterates the rows of dataTablePersonnes, read
                                                                    // through a Visual Basic expression typed as
                                                                    // DataTable, and invokes rowBody once per row. With
                                                                    // zero extracted rows the body never runs, so
                                                                    // Personnes.csv is deleted and no new file is
                                                                    // written before the message box appears.
                                                                    DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTablePersonnes")),
                                                                    ColumnCount = 9,
                                                                    ColumnNames = null,
                                                                    ColumnSelectionType = default(UiPath.DataTableUtilities.DataColumnSelectionType),
                                                                    Body = rowBody,
                                                                    Values = null,
                                                                    Condition = null,
                                                                    MaxIterations = null,
                                                                    CurrentIndex = null,
                                                                    DisplayName = "Pour chaque enregistrement de la data table",
                                                                }), "ForEachRow_1"))),
                                                        ((UiPath.Core.Activities.MessageBox)(this.Init(((UiPath.Core.Activities.MessageBox)new UiPath.Core.Activities.MessageBox() {
                                                                    // The message text is a Visual Basic expression read
                                                                    // from resource rv36 and evaluated only after the
                                                                    // loop finishes. Because it is typed as object, the
                                                                    // expression's result can be any value that the
                                                                    // message box renders as text.
                                                                    Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv36"))),
                                                                    AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>() {
                                                                            Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                                                                    Value = System.TimeSpan.Zero,
                                                                                    DisplayName = "Literal<TimeSpan>",
                                                                                },
                                                                        },
                                                                    Buttons = null,
                                                                    Caption = null,
                                                                    TopMost = null,
                                                                    ChosenButton = null,
                                                                    DisplayName = "Message de fin de traitement",
                                                                }), "MessageBox_1"))),
                                                    },
                                                    DisplayName = "Faire",
                                                }), "Sequence_7"))),
                                        },
                                    TargetApp = new UiPath.UIAutomationNext.TargetApp() {
                                            Selector = new System.Activities.InArgument<string>() {
                                                    Expression = new System.Activities.Expressions.Literal<string>() {
                                                            Value = _rm.GetString("rv18"),
                                                            DisplayName = "Literal<String>",
                                                        },
                                                },
                                            Arguments = new System.Activities.InArgument<string>() {
                                                    Expression = null,
                                                },
                                            Url = new System.Activities.InArgument<string>() {
                                                    Expression = new System.Activities.Expressions.Literal<string>() {
                                                            Value = _rm.GetString("rv20"),
                                                            DisplayName = "Literal<String>",
                                                        },
                                                },
                                            BrowserType = UiPath.UIAutomationNext.Enums.NBrowserType.Edge,
                                            WorkingDirectory = new System.Activities.InArgument<string>() {
                                                    Expression = null,
                                                },
                                            InformativeScreenshot = "f68c473c572747f2a674e135e6897a0f.jpg",
                                            IconBase64 = _rm.GetString("rv42"),
                                            IsExactTitleEnabled = false,
                                            Area = ((System.Drawing.Rectangle)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFromInvariantString("-8, -8, 1936, 1048")),
                                            Version = UiPath.UIAutomationNext.Enums.NTargetAppVersion.V2,
                                        },
                                    ContinueOnError = null,
                                    Timeout = null,
                                    OutUiElement = null,
                                    InteractionMode = UiPath.UIAutomationNext.Enums.NInteractionMode.DebuggerApi,
                                    AttachMode = UiPath.UIAutomationNext.Enums.NAppAttachMode.SingleWindow,
                                    OpenMode = null,
                                    CloseMode = null,
                                    WindowResize = default(UiPath.UIAutomationNext.Enums.NWindowResize),
                                    UserDataFolderMode = null,
                                    UserDataFolderPath = null,
                                    IsIncognito = null,
                                    WebDriverMode = null,
                                    DialogHandling = null,
                                    HealingAgentBehavior = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NHealingAgentBehavior>() {
                                            Expression = new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NHealingAgentBehavior>() {
                                                    Value = default(UiPath.UIAutomationNext.Enums.NHealingAgentBehavior),
                                                    DisplayName = "Literal<NHealingAgentBehavior>",
                                                },
                                        },
                                    Version = UiPath.UIAutomationNext.Enums.NApplicationCardVersion.V2,
                                    IsDisplayNameAuto = false,
                                    ScopeGuid = "101dd343-c7a7-44d5-b128-2f927e5be4c8",
                                    ConnectionId = null,
                                    ConnectionName = null,
                                    IsAuthenticationRequired = false,
                                    AutoGenerationOptions = null,
                                    IsIndicateOnDesktopEnabled = false,
                                    InUiElement = null,
                                    DisplayName = "Edge Table des 'personnes'",
                                }), "NApplicationCard_6"))),
                    },
                    DisplayName = "Main Sequence",
                }), "Sequence_1")));
        }
        
        /// <summary>
        /// Holds node-to-id pairs registered during construction through InitFromConstructor. It
        /// serves as the seed that GetImplementation copies into IdRefDictionary at the start of
        /// each build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }
        
        /// <summary>
        /// Records a node in the constructor-time dictionary and returns the same node. Because it
        /// uses Add, registering the same node twice throws. The dictionary must already exist,
        /// which the constructor guarantees by creating it on its first line.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Keyed by the node object itself, so two distinct node instances with the same idRef
            // can both be stored.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        
        /// <summary>
        /// Maps each activity built in the current GetImplementation call to its id string, such as
        /// "ForEachRow_1" or "Sequence_1". It is replaced with a new dictionary on every build, so
        /// it only describes the most recent tree.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }
        
        /// <summary>
        /// Records a freshly built node under its id and returns it unchanged, so calls can wrap an
        /// object initializer inline and be cast back to the node's type. It must only be called
        /// after GetImplementation has assigned IdRefDictionary; otherwise the dictionary is null
        /// and Add throws.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Add throws if the same node is recorded twice within one build. Each node here is
            // created once per build and passed through Init once, which keeps the keys distinct.
            this.IdRefDictionary.Add(node, idRef);
            // Returning the argument lets registration happen inside the expression that builds
            // the parent, which is why every Init call is wrapped in a cast to the node's own
            // type.
            return node;
        }
    }
}
