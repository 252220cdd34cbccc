/*
 * Builds a UiPath workflow in code: two input dialogs fill integer variables, a Composant_PGCD
 * activity reads them and writes monPGCD, and a message box shows the result. The constructor
 * registers namespaces and assembly references for the Visual Basic expressions, then points
 * Implementation at the builder and attaches a compiled-expression root. The three variables live
 * on the outermost sequence, so every nested activity can resolve them from the expression strings
 * by name.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.ComponentModel;
using System.Linq;
using System.Reflection;
using Microsoft.VisualBasic.Activities;
using UiPath.Core.Activities;
using BraroTro;

namespace ZenreLin
{
    [Browsable(true)]
    [Category("ZenreLin")]
    public class Main : Activity
    {
        /// <summary>
        /// Imports for the Visual Basic expression strings, so type names inside those strings
        /// resolve without full qualification.
        /// </summary>
        private static readonly string[] ImportedNamespaces =
        {
            "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation",
            "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System",
            "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data",
            "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml",
            "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup",
            "GlobalVariablesNamespace", "GlobalConstantsNamespace", "BraroTro", "System.Reflection",
            "System.Linq.Expressions", "System.Runtime.Serialization", "System.Numerics"
        };

        /// <summary>
        /// Plain simple names with no version or key; each is parsed by new AssemblyName(name) in
        /// the constructor.
        /// </summary>
        private static readonly string[] ReferencedAssemblies =
        {
            "Microsoft.VisualBasic", "mscorlib", "PresentationCore", "PresentationFramework", "System",
            "System.Activities", "System.ComponentModel.TypeConverter", "System.Core", "System.Data",
            "System.Data.Common", "System.Data.DataSetExtensions", "System.Drawing", "System.Drawing.Common",
            "System.Drawing.Primitives", "System.Linq", "System.Net.Mail", "System.ObjectModel",
            "System.Private.CoreLib", "System.Xaml", "System.Xml", "System.Xml.Linq", "UiPath.System.Activities",
            "WindowsBase", "UiPath.Studio.Constants", "BraroTro", "BraroTro.Core",
            "System.Reflection.DispatchProxy", "System.Reflection.TypeExtensions", "System.Reflection.Metadata",
            "System.Linq.Expressions", "System.Private.ServiceModel", "System.Private.DataContractSerialization",
            "System.Runtime.Serialization.Formatters", "System.Runtime.Serialization.Primitives",
            "System.Runtime.Numerics", "System.Console", "System.Security.Permissions",
            "System.Configuration.ConfigurationManager", "System.ComponentModel", "System.Memory",
            "System.Private.Uri", "System.Collections", "System.Collections.NonGeneric", "UiPath.Workflow"
        };

        /// <summary>
        /// Imports and references are attached before Implementation is set; all three are
        /// per-instance settings on this activity.
        /// </summary>
        public Main()
        {
            TextExpression.SetNamespacesForImplementation(this, ImportedNamespaces);
            // Each name becomes an AssemblyReference resolved at expression compile time;
            // BraroTro must stay listed or Composant_PGCD cannot be resolved
            // from the expressions.
            TextExpression.SetReferencesForImplementation(this, ReferencedAssemblies
                .Select(name => new AssemblyReference { AssemblyName = new AssemblyName(name) })
                .ToList());
            // Only a delegate is stored here, so the tree is built when the runtime asks for it,
            // not during construction.
            Implementation = CreateWorkflow;
            // Supplies the compiled-expression root that the runtime can use to evaluate the
            // Visual Basic strings below.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_wctorovly5.Main_Expressions(this));
        }

        private Activity CreateWorkflow()
        {
            // These Name values must match the strings used in VisualBasicValue and
            // VisualBasicReference; renaming only one side leaves an expression that cannot
            // resolve.
            var valeur2 = new Variable<int> { Name = "valeur2" };
            var valeur1 = new Variable<int> { Name = "valeur1" };
            var monPGCD = new Variable<int> { Name = "monPGCD" };

            var saisies = new Sequence
            {
                DisplayName = "Saisie des deux valeurs",
                Activities =
                {
                    CreateInputDialog("Première valeur", "valeur1", "Saisie de la premier valeur"),
                    CreateInputDialog("Deuxième valeur", "valeur2", "Saisie de la deuxième valeur")
                }
            };

            // The inputs are read through VisualBasicValue, while resultat uses a
            // VisualBasicReference so the output is written back into monPGCD.
            var calcul = new Composant_PGCD
            {
                DisplayName = "Composant_PGCD",
                resultat = new OutArgument<int>(new VisualBasicReference<int>("monPGCD")),
                nombre2 = new InArgument<int>(new VisualBasicValue<int>("valeur2")),
                nombre1 = new InArgument<int>(new VisualBasicValue<int>("valeur1"))
            };

            // With monPGCD at 6, the expression yields "PGCD : 6"; ToString without parentheses is
            // valid Visual Basic.
            var affichage = new MessageBox
            {
                DisplayName = "Affichage du PGCD",
                Text = new InArgument<object>(new VisualBasicValue<object>("\"PGCD : \" + monPGCD.ToString")),
                AutoCloseAfter = new InArgument<TimeSpan>(TimeSpan.Zero),
                Buttons = null,
                Caption = null,
                TopMost = null,
                ChosenButton = null
            };

            // The order matters: calcul reads both inputs, so saisies must finish first, and
            // affichage reads monPGCD after calcul sets it.
            var traitement = new Sequence
            {
                DisplayName = "Calcul du PGCD de deux nombres entiers",
                Activities = { saisies, calcul, affichage }
            };

            return new Sequence
            {
                DisplayName = "Main Sequence",
                Variables = { valeur2, valeur1, monPGCD },
                Activities = { traitement }
            };
        }

        /// <summary>
        /// Result is bound as an int reference to variableName, so each dialog stores its answer
        /// directly in one of the three declared variables.
        /// </summary>
        private static InputDialog CreateInputDialog(string label, string variableName, string displayName)
        {
            return new InputDialog
            {
                DisplayName = displayName,
                Title = new InArgument<string>("Calcul du PGCD"),
                Label = new InArgument<string>(label),
                Options = null,
                OptionsString = null,
                IsPassword = false,
                TopMost = new InArgument<bool>(false),
                Result = new OutArgument<int>(new VisualBasicReference<int>(variableName))
            };
        }
    }
}
