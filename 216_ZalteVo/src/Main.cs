/*
 * Builds a UiPath workflow that moves every file from a folder the user picks into a second folder
 * the user picks, showing message boxes along the way. The Main activity sets up the Visual Basic
 * imports, assembly references and compiled-expression root in its constructor, then hands the
 * runtime GetImplementation, which builds the activity tree on demand. That tree is one outer
 * Sequence holding six workflow variables. It picks the source folder, lists its files, picks the
 * destination, then loops over the files, showing each path and moving it. Each node is registered
 * through Init in IdRefDictionary, which GetImplementation reseeds from ConstructorIdRefDictionary
 * on every build.
 */
using global::System;
using global::System.Activities;
using global::UiPath.Core.Activities;
using global::UiPath.Core;
using global::UiPath.Core.Activities;
using global::UiPath.Core;
using global::UiPath.Core.Activities;
using global::UiPath.Core;
using global::UiPath.Core.Activities;
using global::System;
using global::System;
using global::System;
using global::System;
using global::System.Collections.Generic;
using global::System.ComponentModel;
using global::UiPath.Core.Activities;
using global::UiPath.Core;
using global::UiPath.Core.Activities;
using global::UiPath.Core;
using global::UiPath.Core.Activities;
using global::UiPath.Core;
using global::UiPath.Core.Activities;
using System;
using System.Activities;
using System.Collections.Generic;
using System.Collections;
using UiPath.Core.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using System;
using System.Activities;
using System.Diagnostics;


namespace ZalteVo
{
    /// <summary>
    /// Browsable(true) keeps the activity visible wherever component browsing is honoured, and
    /// Category groups it under "ZalteVo" in property and toolbox views.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("ZalteVo")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Some expression texts and display names come from the embedded "ZalteVo.Main"
        /// resources. Renaming the namespace or the class breaks these lookups.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("ZalteVo.Main", typeof(Main).Assembly);
        
        /// <summary>
        /// Only prepares expression metadata and the implementation factory here; the activity tree
        /// itself is not built until the runtime invokes the Implementation delegate.
        /// </summary>
        public Main()
        {
            // Must be created first: GetImplementation copies this dictionary, and the Dictionary
            // copy constructor throws ArgumentNullException if it is null.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports let the Visual Basic expression texts use short names.
            // Directory.GetFiles in the file-list step resolves only because System.IO is listed.
            // Removing a namespace that an expression relies on stops that expression from
            // binding.
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string [] {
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
            // Assembly references used to resolve types named in the expression texts. Directory,
            // for example, lives in mscorlib or System.Private.CoreLib. The UiPath assemblies
            // provide the MessageBox, SelectFolder, MoveFile and ForEach activities used in the
            // tree.
            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new global::System.Activities.Expressions.AssemblyReference [] {
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                        new global::System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}});
            // Implementation is a factory delegate, so GetImplementation runs whenever the runtime
            // builds the activity's body, not once in the constructor.
            this.Implementation = new System.Func<global::System.Activities.Activity>(this.GetImplementation);
            // Registers Namespace_eda3.Main_Expressions, built around this instance, as the
            // compiled-expression root, so the expression texts below are matched to it rather
            // than interpreted from scratch.
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_eda3.Main_Expressions(this));
        }
        /// <summary>
        /// Builds the whole tree fresh on each call. The loop body is created first and stored in
        /// the ActivityAction, then the returned outer Sequence refers to that same action from its
        /// ForEach. Each step's expression text refers to variables only by name, so each string
        /// must match a Variable's Name exactly.
        /// </summary>
        private global::System.Activities.Activity GetImplementation()
        {
            // Starting from a copy of the constructor's entries means a repeated build does not
            // reuse the previous build's dictionary. Without that fresh copy, Init's Add would
            // throw on repeated keys.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The paired string beside each Variable holds the same name. The VisualBasicReference
            // targets bind through that text, so renaming one without the other breaks the
            // assignment.
            global::System.Activities.Variable<string> repertoireSource = new global::System.Activities.Variable<string>() { Name = "repertoireSource", Modifiers = global::System.Activities.VariableModifiers.None};
            System.String _resvRvarvRepertoireSourcevTS_ = "repertoireSource";
            global::System.Activities.Variable<string> repertoireDestination = new global::System.Activities.Variable<string>() { Name = "repertoireDestination", Modifiers = global::System.Activities.VariableModifiers.None};
            System.String _resvRvarvRepertoireDestinationvTS_ = "repertoireDestination";
            global::System.Activities.Variable<string> nomFichier = new global::System.Activities.Variable<string>() { Name = "nomFichier", Modifiers = global::System.Activities.VariableModifiers.None};
            System.String _resvRvarvNomFichierTS_ = "nomFichier";
            // Filled with the source path length plus one. For "C:\Data" (7 characters) it holds
            // 8, which is the count of characters up to and including the separator before a file
            // name. It stays in scope for every later expression, including the loop body's.
            global::System.Activities.Variable<int> longueurCheminRepertoireSource = new global::System.Activities.Variable<int>() { Name = "longueurCheminRepertoireSource", Modifiers = global::System.Activities.VariableModifiers.None};
            System.String _resvRvarvLongueurCheminRepertoireSourceTS_ = "longueurCheminRepertoireSource";
            // Receives Directory.GetFiles, which returns full paths of files directly inside the
            // folder, without descending into subfolders. An empty folder gives an empty array, so
            // the loop body never runs and only the final message appears.
            global::System.Activities.Variable<string[]> tableauFichiers = new global::System.Activities.Variable<string[]>() { Name = "tableauFichiers", Modifiers = global::System.Activities.VariableModifiers.None};
            System.String _resvRvarvTableauFichiersTS_ = "tableauFichiers";
            // Assigned per iteration from item.ToString.Length. For "C:\Data\a.txt" that is 13,
            // which alongside 8 above spans the file-name characters.
            global::System.Activities.Variable<int> longueurCheminFichierSource = new global::System.Activities.Variable<int>() { Name = "longueurCheminFichierSource", Modifiers = global::System.Activities.VariableModifiers.None};
            System.String _resvRvarvLongueurCheminFichierSourceTS_ = "longueurCheminFichierSource";
            System.String _resvRvalVisualBasicReferencevString_TS_ = "VisualBasicReference<String>";
            System.String _resvCaptionvSélection_du_répertoire_sourceTS_ = "Sélection du répertoire source";
            // The first message box's text and some display names come from resources rv14, rv19,
            // rv31 and rv32. The expression that fills nomFichier is read from rv32 at build time,
            // so its content is defined by the resource file, not here.
            System.String _resvRvalvObjettempTS_ = _rm.GetString("rv14");
            System.String _resvRvalLiteralTime_TS_ = "Literal<TimeSpan>";
            System.String _resvCaptionvAffichage_du_chemin_absolu_du_répertoire_sourceTS_ = "Affichage du chemin absolu du répertoire source";
            System.String _resvRvalVisualBasicReferencevInt_TS_ = "VisualBasicReference<Int32>";
            // Adds one to cover the separator that follows the folder name in each returned path,
            // as traced in the comment on longueurCheminRepertoireSource.
            System.String _resvExprvRepertoireSourceLength1_TS_ = "repertoireSource.Length + 1";
            System.String _resvLUvLU_54b33_2_TS_ = _rm.GetString("rv19");
            System.String _resvRvalVisualBasicReferencevString_ = "VisualBasicReference<String[]>";
            // Runs once, before the destination is chosen, so files added to the source folder
            // after this step are not moved. A null or empty repertoireSource makes
            // Directory.GetFiles throw an ArgumentException or ArgumentNullException.
            System.String _resvExprvDirectoryGetFilesrepertoireSourceTS_ = "Directory.GetFiles(repertoireSource)";
            System.String _resvDvFV3_e4545_TS_ = "Construction de la liste des fichiers";
            System.String _resvDvFV3_2_af8e9_TS_ = "Sélection du répertoire destination";
            // The delegate argument is typed Object and named "item". Every loop-body expression
            // refers to that name, so item.ToString is used to turn each path back into a string.
            global::System.Activities.ActivityAction<System.Object> ActivityActionfalsevLoop = new global::System.Activities.ActivityAction<System.Object>() { Argument = new global::System.Activities.DelegateInArgument<System.Object>() { Name = "item"}, DisplayName = "ActivityAction`1"};
            // In Visual Basic, ToString may be called without parentheses, so this concatenates
            // the literal label with the current file's full path.
            System.String _resvRvalvFichiersourceToStringTS_ = "\"Fichier source : \" + item.ToString";
            System.String _resvCaptionvAffichage_du_chemin_absolu_du_fichier_sourceTS_ = "Affichage du chemin absolu du fichier source";
            System.String _resvRvalvItemToStringLengthTS_ = "item.ToString.Length";
            System.String _resvExprvvLU_54b33_1TS_ = _rm.GetString("rv31");
            // Feeds the Assign that sets nomFichier. The MoveFile destination depends on whatever
            // file name this expression produces for each item.
            System.String _resvRvalvObjettemp2TS_ = _rm.GetString("rv32");
            System.String _resvDvFV1_46ccc_TS_ = "Détermination de nomFichier";
            System.String _resvRvalvFichierSansSonCheminToStringNomFichierTS_ = "\"Fichier (sans son chemin) : \" +nomFichier";
            System.String _resvCpyvAffichage_du_nom_du_fichierTS_ = "Affichage du nom du fichier";
            System.String _resvPathvItemToStringTS_ = "item.ToString";
            // Joins with a forward slash regardless of platform. With destination "D:\Out" and
            // nomFichier "a.txt" the target becomes "D:\Out/a.txt", which Windows path handling
            // accepts as a separator.
            System.String _resvRvalvRepertoireDestination_0047_nomFichierTS_ = "repertoireDestination + \"/\" + nomFichier";
            System.String _resvCaptionvDéplacement_du_fichierTS_ = "Déplacement du fichier";
            System.String _resvDvForEach_CorpsTS_ = "Corps de la boucle ForEach";
            System.String _resvLUvLU_865ec_5_TS_ = "Boucle de déplacement des fichiers";
            // The outer quotes belong to the Visual Basic string literal. The inner single quotes
            // are part of the text shown to the user.
            System.String _resvMsgvLU_42490_TS_ = "\"Les fichiers ont été 'déplacés'\"";
            System.String _resvLUvLU_da7c0_TS_ = "Affichage de contrôle";
            System.String _resvDvFV1_3_c8453_TS_ = "Déplacement de fichiers";
            // Loop body, run in this order for each file: show the full source path; store its
            // length; compute nomFichier; show the name; move the file. The length must be stored
            // before nomFichier is computed, since that expression may read it. Each
            // AutoCloseAfter literal is TimeSpan.Zero, parsed from "00:00:00" through the TimeSpan
            // type converter. MoveFile has Overwrite set to false, so it is not told to replace a
            // file already at the target. ContinueOnError is left null, which keeps the activity's
            // default error handling.
            ActivityActionfalsevLoop.Handler = (global::System.Activities.Statements.Sequence)this.Init(new global::System.Activities.Statements.Sequence() { Activities = {((global::UiPath.Core.Activities.MessageBox)this.Init(new global::UiPath.Core.Activities.MessageBox() { Text = new global::System.Activities.InArgument<System.Object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() { ExpressionText = _resvRvalvFichiersourceToStringTS_ } ), AutoCloseAfter = new global::System.Activities.InArgument<System.TimeSpan>() { Expression = new global::System.Activities.Expressions.Literal<System.TimeSpan>() { Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"), DisplayName = _resvRvalLiteralTime_TS_}}, Buttons = null, Caption = null, TopMost = null, ChosenButton = null, DisplayName = _resvCaptionvAffichage_du_chemin_absolu_du_fichier_sourceTS_}, "MessageBox_6")),((global::System.Activities.Statements.Assign)this.Init(new global::System.Activities.Statements.Assign() { To = new global::System.Activities.OutArgument<System.Int32>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>() { ExpressionText = _resvRvarvLongueurCheminFichierSourceTS_, DisplayName = _resvRvalVisualBasicReferencevInt_TS_ } ), Value = new global::System.Activities.InArgument<System.Int32>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>() { ExpressionText = _resvRvalvItemToStringLengthTS_ } ), DisplayName = _resvExprvvLU_54b33_1TS_}, "Assign_3")),((global::System.Activities.Statements.Assign)this.Init(new global::System.Activities.Statements.Assign() { To = new global::System.Activities.OutArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>() { ExpressionText = _resvRvarvNomFichierTS_, DisplayName = _resvRvalVisualBasicReferencevString_TS_ } ), Value = new global::System.Activities.InArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() { ExpressionText = _resvRvalvObjettemp2TS_ } ), DisplayName = _resvDvFV1_46ccc_TS_}, "Assign_2")),((global::UiPath.Core.Activities.MessageBox)this.Init(new global::UiPath.Core.Activities.MessageBox() { Text = new global::System.Activities.InArgument<System.Object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() { ExpressionText = _resvRvalvFichierSansSonCheminToStringNomFichierTS_ } ), AutoCloseAfter = new global::System.Activities.InArgument<System.TimeSpan>() { Expression = new global::System.Activities.Expressions.Literal<System.TimeSpan>() { Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"), DisplayName = _resvRvalLiteralTime_TS_}}, Buttons = null, Caption = null, TopMost = null, ChosenButton = null, DisplayName = _resvCpyvAffichage_du_nom_du_fichierTS_}, "MessageBox_4")),((global::UiPath.Core.Activities.MoveFile)this.Init(new global::UiPath.Core.Activities.MoveFile() { Path = new global::System.Activities.InArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() { ExpressionText = _resvPathvItemToStringTS_ } ), Destination = new global::System.Activities.InArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>() { ExpressionText = _resvRvalvRepertoireDestination_0047_nomFichierTS_ } ), PathResource = null, DestinationResource = null, Overwrite = false, ContinueOnError = null, DisplayName = _resvCaptionvDéplacement_du_fichierTS_}, "MoveFile_1"))}, DisplayName = _resvDvForEach_CorpsTS_}, "Sequence_5");
            // Outer sequence: pick the source folder into repertoireSource, show a message, store
            // the path length plus one, list the files, pick the destination into
            // repertoireDestination, loop over tableauFichiers, then show the closing message. All
            // six variables are declared on this Sequence, so the nested loop body can read and
            // write them. The file list is captured before the destination dialog, and the loop
            // receives the array as a plain IEnumerable.
            return (global::System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence() { Activities = {((global::UiPath.Core.Activities.SelectFolder)this.Init(new global::UiPath.Core.Activities.SelectFolder() { SelectedFolder = new global::System.Activities.OutArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>() { ExpressionText = _resvRvarvRepertoireSourcevTS_, DisplayName = _resvRvalVisualBasicReferencevString_TS_ } ), DisplayName = _resvCaptionvSélection_du_répertoire_sourceTS_}, "SelectFolder_1")),((global::UiPath.Core.Activities.MessageBox)this.Init(new global::UiPath.Core.Activities.MessageBox() { Text = new global::System.Activities.InArgument<System.Object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() { ExpressionText = _resvRvalvObjettempTS_ } ), AutoCloseAfter = new global::System.Activities.InArgument<System.TimeSpan>() { Expression = new global::System.Activities.Expressions.Literal<System.TimeSpan>() { Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"), DisplayName = _resvRvalLiteralTime_TS_}}, Buttons = null, Caption = null, TopMost = null, ChosenButton = null, DisplayName = _resvCaptionvAffichage_du_chemin_absolu_du_répertoire_sourceTS_}, "MessageBox_5")),((global::System.Activities.Statements.Assign)this.Init(new global::System.Activities.Statements.Assign() { To = new global::System.Activities.OutArgument<System.Int32>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>() { ExpressionText = _resvRvarvLongueurCheminRepertoireSourceTS_, DisplayName = _resvRvalVisualBasicReferencevInt_TS_ } ), Value = new global::System.Activities.InArgument<System.Int32>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>() { ExpressionText = _resvExprvRepertoireSourceLength1_TS_ } ), DisplayName = _resvLUvLU_54b33_2_TS_}, "Assign_5")),((global::System.Activities.Statements.Assign)this.Init(new global::System.Activities.Statements.Assign() { To = new global::System.Activities.OutArgument<System.String[]>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String[]>() { ExpressionText = _resvRvarvTableauFichiersTS_, DisplayName = _resvRvalVisualBasicReferencevString_ } ), Value = new global::System.Activities.InArgument<System.String[]>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.String[]>() { ExpressionText = _resvExprvDirectoryGetFilesrepertoireSourceTS_ } ), DisplayName = _resvDvFV3_e4545_TS_}, "Assign_4")),((global::UiPath.Core.Activities.SelectFolder)this.Init(new global::UiPath.Core.Activities.SelectFolder() { SelectedFolder = new global::System.Activities.OutArgument<System.String>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>() { ExpressionText = _resvRvarvRepertoireDestinationvTS_, DisplayName = _resvRvalVisualBasicReferencevString_TS_ } ), DisplayName = _resvDvFV3_2_af8e9_TS_}, "SelectFolder_3")),((global::UiPath.Core.Activities.ForEach<System.Object>)this.Init(new global::UiPath.Core.Activities.ForEach<System.Object>() { Values = new global::System.Activities.InArgument<System.Collections.IEnumerable>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>() { ExpressionText = _resvRvarvTableauFichiersTS_ } ), Body = ActivityActionfalsevLoop, Condition = null, MaxIterations = null, CurrentIndex = null, DisplayName = _resvLUvLU_865ec_5_TS_}, "ForEach`1_1")),((global::UiPath.Core.Activities.MessageBox)this.Init(new global::UiPath.Core.Activities.MessageBox() { Text = new global::System.Activities.InArgument<System.Object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() { ExpressionText = _resvMsgvLU_42490_TS_ } ), AutoCloseAfter = new global::System.Activities.InArgument<System.TimeSpan>() { Expression = new global::System.Activities.Expressions.Literal<System.TimeSpan>() { Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"), DisplayName = _resvRvalLiteralTime_TS_}}, Buttons = null, Caption = null, TopMost = null, ChosenButton = null, DisplayName = _resvLUvLU_da7c0_TS_}, "MessageBox_1"))}, Variables = {repertoireSource, repertoireDestination, nomFichier, longueurCheminRepertoireSource, tableauFichiers, longueurCheminFichierSource}, DisplayName = _resvDvFV1_3_c8453_TS_}, "Sequence_2");
        }
        
        #region Dependencies
        /// <summary>
        /// Holds node-to-id pairs registered while the constructor runs, and seeds IdRefDictionary
        /// on each build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Registers a node created during construction and returns it unchanged, so it can wrap an
        /// object initializer inline. Dictionary.Add throws if the same node object is registered
        /// twice.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Maps each node of the current build to its string id, such as "MoveFile_1", and is
        /// replaced wholesale by each GetImplementation call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Returns the node it was given, so the tree can be built in a single expression with each
        /// activity cast back to its type. Add throws ArgumentException if the same node instance
        /// is registered twice in one build. Duplicate id strings on different nodes are allowed,
        /// since only keys must be unique.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
        #endregion
    }
}
