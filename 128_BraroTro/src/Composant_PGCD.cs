/*
 * A workflow activity that takes two integers and returns their greatest common divisor in
 * resultat, using Euclid's remainder loop. The constructor registers the Visual Basic namespaces,
 * the assembly references and a compiled-expression root, then points Implementation at
 * GetImplementation. GetImplementation builds the activity tree from nested Sequences: it copies
 * the inputs into a and b, computes the first remainder, loops while that remainder is non-zero,
 * and finally writes b to resultat. Each node is passed through Init, which records it with an id
 * string in IdRefDictionary; that dictionary is rebuilt from ConstructorIdRefDictionary on every
 * build.
 */
namespace BraroTro
{
    /// <summary>
    /// Browsable(true) keeps the activity visible in the designer, and the "BraroTro" category
    /// groups it there with any other activity that carries the same category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("BraroTro")]
    public class Composant_PGCD : System.Activities.Activity
    {
        /// <summary>
        /// Receives the computed divisor from the last Assign in the tree. The sign follows Visual
        /// Basic Mod, so negative inputs can give a negative result: for -12 and 8 the first
        /// remainder is -4, then a=8, b=-4, and the next remainder is 0, which leaves -4.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        public System.Activities.OutArgument<int> resultat { get; set; }

        /// <summary>
        /// RequiredArgument makes workflow validation report an error when the caller leaves this
        /// input unbound. It is the first divisor, because it is copied into b and the first step
        /// computes a Mod b.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public System.Activities.InArgument<int> nombre2 { get; set; }

        /// <summary>
        /// Also required. It is copied into a, the dividend of the first Mod. The declaration order
        /// of the two inputs has no effect on evaluation, because the expressions refer to them by
        /// name.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public System.Activities.InArgument<int> nombre1 { get; set; }

        /// <summary>
        /// Resource lookup is tied to the base name "BraroTro.Composant_PGCD" inside this
        /// activity's own assembly. ResourceManager only reads resources when one is requested.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("BraroTro.Composant_PGCD", typeof(Composant_PGCD).Assembly);
        /// <summary>
        /// Everything the constructor registers must be in place before the runtime asks for the
        /// implementation, because the expressions in the tree are resolved against these settings.
        /// </summary>
        public Composant_PGCD()
        {
            // Created empty before anything else, because GetImplementation copies this dictionary
            // and InitFromConstructor adds to it; either one would fail on a null dictionary.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports are the namespaces in which the Visual Basic expression texts of the
            // implementation ("a Mod b", "reste <> 0" and the others) are looked up, so
            // unqualified names in them resolve through this list.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] {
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
                    "System.Reflection",
                    "System.Linq.Expressions",
                    "System.Runtime.Serialization",
                    "System.Numerics"});
            // Assembly references that supply the types visible to those expressions. Removing an
            // entry can stop an expression from resolving a type it uses.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] {
                    new System.Activities.Expressions.AssemblyReference() {
                        // Each entry is built from a simple assembly name only, so no version or
                        // public key token is pinned here.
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
                        AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Console")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")}});
            // Implementation is a factory delegate rather than a fixed tree, so every call to it
            // runs GetImplementation again and produces new activity and variable objects.
            this.Implementation = () => this.GetImplementation();
            // Registers an object built from this instance as the compiled-expression root for the
            // implementation's text expressions, so the runtime uses that object for them.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_c2rq0kiuz5.Composant_PGCD_Expressions(this));
        }

        /// <summary>
        /// Builds the whole tree from the inside out: each child is configured, passed through Init
        /// and added to its parent's Activities before the parent itself is registered. The outer
        /// Sequence is returned last.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Starts each build from a copy of the constructor-time entries, so ids registered by
            // an earlier build do not remain in the new dictionary.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);

            // The three work variables are all declared on the outermost Sequence, so every nested
            // Assign and the loop condition can see them. The expression texts find them only
            // through the names set below.
            System.Activities.Variable<int> _reste = new System.Activities.Variable<int>();

            System.Activities.Variable<int> _b = new System.Activities.Variable<int>();

            System.Activities.Variable<int> _a = new System.Activities.Variable<int>();

            // These names must match the identifiers used in the expression texts ("a", "b",
            // "reste"); renaming one without the other leaves an expression referring to an
            // undeclared name.
            _reste.Name = "reste";
            // Modifiers None leaves each variable writable, which the Assign activities inside the
            // loop require.
            _reste.Modifiers = System.Activities.VariableModifiers.None;
            _b.Name = "b";
            _b.Modifiers = System.Activities.VariableModifiers.None;
            _a.Name = "a";
            _a.Modifiers = System.Activities.VariableModifiers.None;

            // Outer Sequence that owns the variables. Its only child is the Sequence "Calcul du
            // PGCD" built below.
            System.Activities.Statements.Sequence _1 = new System.Activities.Statements.Sequence();
            _1.Variables.Add(_reste);
            _1.Variables.Add(_b);
            _1.Variables.Add(_a);
            // The numbered locals such as _2 hold the Activities collection of the parent that the
            // next child is added to.
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _2 = _1.Activities;

            // Runs two stages in order: the initialisation Sequence is added first and the
            // calculation Sequence second, so a and b are set before any Mod is evaluated.
            System.Activities.Statements.Sequence _3 = new System.Activities.Statements.Sequence();
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _4 = _3.Activities;

            // Initialisation stage; its two Assigns copy the inputs into the work variables.
            System.Activities.Statements.Sequence _5 = new System.Activities.Statements.Sequence();
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _6 = _5.Activities;

            // a := nombre1. The target is a VisualBasicReference, which yields a writable
            // location, while the value is a VisualBasicValue, which yields a plain int.
            System.Activities.Statements.Assign _7 = new System.Activities.Statements.Assign();
            // _8 is a second name for the same Assign object; setting To through it is the same as
            // setting it on _7.
            System.Activities.Statements.Assign _8 = _7;
            System.Activities.OutArgument<int> _9 = new System.Activities.OutArgument<int>();
            System.Activities.OutArgument<int> _10 = _9;
            // The reference expression "a" resolves to the variable declared above, so the Assign
            // writes into it.
            Microsoft.VisualBasic.Activities.VisualBasicReference<int> _11 = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>();
            ((System.Activities.TextExpressionBase<System.Activities.Location<int>>)(_11)).ExpressionText = "a";
            ((System.Activities.Activity<System.Activities.Location<int>>)(_11)).Result = null;
            ((System.Activities.Activity)(_11)).DisplayName = "VisualBasicReference<Int32>";
            // The reference expression is attached to the OutArgument, which then becomes the To
            // of the Assign.
            _10.Expression = ((System.Activities.Activity<System.Activities.Location<int>>)(_11));
            ((System.Activities.Argument)(_9)).EvaluationOrder = -1;
            _8.To = ((System.Activities.OutArgument)(_9));
            // Reads the nombre1 input argument by name through a Visual Basic expression.
            _7.Value = ((System.Activities.InArgument)(new System.Activities.InArgument<int>(((System.Activities.Activity<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("nombre1"))))));
            ((System.Activities.Activity)(_7)).DisplayName = "Valeur de a";
            // Init records the Assign under "Assign_1" and returns the same object, which is then
            // added to the initialisation Sequence.
            _6.Add(((System.Activities.Activity)(System.Activities.Statements.Assign)(this.Init(_7, "Assign_1"))));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _12 = _5.Activities;

            // b := nombre2, built the same way as the previous Assign. If nombre2 is 0, b is 0 and
            // the integer Mod in the next stage raises a divide-by-zero exception.
            System.Activities.Statements.Assign _13 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign _14 = _13;
            System.Activities.OutArgument<int> _15 = new System.Activities.OutArgument<int>();
            System.Activities.OutArgument<int> _16 = _15;
            Microsoft.VisualBasic.Activities.VisualBasicReference<int> _17 = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>();
            ((System.Activities.TextExpressionBase<System.Activities.Location<int>>)(_17)).ExpressionText = "b";
            ((System.Activities.Activity<System.Activities.Location<int>>)(_17)).Result = null;
            ((System.Activities.Activity)(_17)).DisplayName = "VisualBasicReference<Int32>";
            _16.Expression = ((System.Activities.Activity<System.Activities.Location<int>>)(_17));
            ((System.Activities.Argument)(_15)).EvaluationOrder = -1;
            _14.To = ((System.Activities.OutArgument)(_15));
            // Reads the nombre2 input, which becomes the first divisor.
            _13.Value = ((System.Activities.InArgument)(new System.Activities.InArgument<int>(((System.Activities.Activity<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("nombre2"))))));
            ((System.Activities.Activity)(_13)).DisplayName = "Valeur de b";
            _12.Add(((System.Activities.Activity)(System.Activities.Statements.Assign)(this.Init(_13, "Assign_2"))));
            ((System.Activities.Activity)(_5)).DisplayName = "Initialisation des valeurs à traiter";
            // The initialisation Sequence is registered as "Sequence_4" and added as the first
            // child of the calculation stage.
            _4.Add(((System.Activities.Activity)(System.Activities.Statements.Sequence)(this.Init(_5, "Sequence_4"))));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _18 = _3.Activities;

            // Calculation stage: compute the first remainder, run the loop, then publish b. The
            // three children run in that order.
            System.Activities.Statements.Sequence _19 = new System.Activities.Statements.Sequence();
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _20 = _19.Activities;

            // reste := a Mod b is done before the loop because the loop condition reads reste, and
            // it needs a value derived from the inputs when it is first tested.
            System.Activities.Statements.Assign _21 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign _22 = _21;
            System.Activities.OutArgument<int> _23 = new System.Activities.OutArgument<int>();
            System.Activities.OutArgument<int> _24 = _23;
            Microsoft.VisualBasic.Activities.VisualBasicReference<int> _25 = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>();
            ((System.Activities.TextExpressionBase<System.Activities.Location<int>>)(_25)).ExpressionText = "reste";
            ((System.Activities.Activity<System.Activities.Location<int>>)(_25)).Result = null;
            ((System.Activities.Activity)(_25)).DisplayName = "VisualBasicReference<Int32>";
            _24.Expression = ((System.Activities.Activity<System.Activities.Location<int>>)(_25));
            ((System.Activities.Argument)(_23)).EvaluationOrder = -1;
            _22.To = ((System.Activities.OutArgument)(_23));
            // For nombre1=48 and nombre2=18 this gives reste = 12. If nombre1 is smaller than
            // nombre2, for example 18 and 48, the remainder is 18 and the first loop pass swaps
            // the roles of the two values.
            _21.Value = ((System.Activities.InArgument)(new System.Activities.InArgument<int>(((System.Activities.Activity<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("a Mod b"))))));
            ((System.Activities.Activity)(_21)).DisplayName = "Détermination du premier reste";
            // The first Assign of the calculation stage is registered as "Assign_3".
            _20.Add(((System.Activities.Activity)(System.Activities.Statements.Assign)(this.Init(_21, "Assign_3"))));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _26 = _19.Activities;

            // The loop is a UiPath InterruptibleWhile whose body is the "Corps" Sequence and whose
            // condition is reste <> 0.
            UiPath.Core.Activities.InterruptibleWhile _29 = new UiPath.Core.Activities.InterruptibleWhile();
            UiPath.Core.Activities.InterruptibleWhile _30 = _29;
            // Loop body. Its three Assigns form one Euclid step, and they must run in this order.
            System.Activities.Statements.Sequence _31 = new System.Activities.Statements.Sequence();
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _32 = _31.Activities;

            // a := b comes first, so a takes the old divisor before b is overwritten.
            System.Activities.Statements.Assign _33 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign _34 = _33;
            System.Activities.OutArgument<int> _35 = new System.Activities.OutArgument<int>();
            System.Activities.OutArgument<int> _36 = _35;
            Microsoft.VisualBasic.Activities.VisualBasicReference<int> _37 = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>();
            ((System.Activities.TextExpressionBase<System.Activities.Location<int>>)(_37)).ExpressionText = "a";
            ((System.Activities.Activity<System.Activities.Location<int>>)(_37)).Result = null;
            ((System.Activities.Activity)(_37)).DisplayName = "VisualBasicReference<Int32>";
            _36.Expression = ((System.Activities.Activity<System.Activities.Location<int>>)(_37));
            ((System.Activities.Argument)(_35)).EvaluationOrder = -1;
            _34.To = ((System.Activities.OutArgument)(_35));
            _33.Value = ((System.Activities.InArgument)(new System.Activities.InArgument<int>(((System.Activities.Activity<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("b"))))));
            ((System.Activities.Activity)(_33)).DisplayName = "Remplacement de a par b";
            _32.Add(((System.Activities.Activity)(System.Activities.Statements.Assign)(this.Init(_33, "Assign_4"))));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _38 = _31.Activities;

            // b := reste then moves the remainder into the divisor. Swapping this step with the
            // previous one would make a and b both equal to reste.
            System.Activities.Statements.Assign _39 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign _40 = _39;
            System.Activities.OutArgument<int> _41 = new System.Activities.OutArgument<int>();
            System.Activities.OutArgument<int> _42 = _41;
            Microsoft.VisualBasic.Activities.VisualBasicReference<int> _43 = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>();
            ((System.Activities.TextExpressionBase<System.Activities.Location<int>>)(_43)).ExpressionText = "b";
            ((System.Activities.Activity<System.Activities.Location<int>>)(_43)).Result = null;
            ((System.Activities.Activity)(_43)).DisplayName = "VisualBasicReference<Int32>";
            _42.Expression = ((System.Activities.Activity<System.Activities.Location<int>>)(_43));
            ((System.Activities.Argument)(_41)).EvaluationOrder = -1;
            _40.To = ((System.Activities.OutArgument)(_41));
            _39.Value = ((System.Activities.InArgument)(new System.Activities.InArgument<int>(((System.Activities.Activity<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("reste"))))));
            ((System.Activities.Activity)(_39)).DisplayName = "Remplacement de b par reste";
            _38.Add(((System.Activities.Activity)(System.Activities.Statements.Assign)(this.Init(_39, "Assign_5"))));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _44 = _31.Activities;

            // The new remainder is computed from the updated pair. Trace for 48 and 18: after the
            // first pass a=18, b=12, reste=6; after the second pass a=12, b=6, reste=0.
            System.Activities.Statements.Assign _45 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign _46 = _45;
            System.Activities.OutArgument<int> _47 = new System.Activities.OutArgument<int>();
            System.Activities.OutArgument<int> _48 = _47;
            Microsoft.VisualBasic.Activities.VisualBasicReference<int> _49 = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>();
            ((System.Activities.TextExpressionBase<System.Activities.Location<int>>)(_49)).ExpressionText = "reste";
            ((System.Activities.Activity<System.Activities.Location<int>>)(_49)).Result = null;
            ((System.Activities.Activity)(_49)).DisplayName = "VisualBasicReference<Int32>";
            _48.Expression = ((System.Activities.Activity<System.Activities.Location<int>>)(_49));
            ((System.Activities.Argument)(_47)).EvaluationOrder = -1;
            _46.To = ((System.Activities.OutArgument)(_47));
            // The expression text is the same one used for the first remainder, but it now reads
            // the a and b just updated in this pass.
            _45.Value = ((System.Activities.InArgument)(new System.Activities.InArgument<int>(((System.Activities.Activity<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("a Mod b"))))));
            ((System.Activities.Activity)(_45)).DisplayName = "Détermination du nouveau reste";
            _44.Add(((System.Activities.Activity)(System.Activities.Statements.Assign)(this.Init(_45, "Assign_6"))));
            ((System.Activities.Activity)(_31)).DisplayName = "Corps";
            // The body is registered under "Sequence_5" on its own line, and the same object is
            // then assigned as the Body. Init is called exactly once for it, as Dictionary.Add
            // throws on a repeated key.
            this.Init(_31, "Sequence_5");
            _30.Body = ((System.Activities.Activity)(System.Activities.Statements.Sequence)(_31));
            UiPath.Core.Activities.InterruptibleWhile _50 = _29;
            // The condition stops the loop as soon as a remainder of 0 is produced. At that point
            // b holds the last non-zero remainder, which is the divisor.
            Microsoft.VisualBasic.Activities.VisualBasicValue<bool> _51 = new Microsoft.VisualBasic.Activities.VisualBasicValue<bool>();
            ((System.Activities.TextExpressionBase<bool>)(_51)).ExpressionText = "reste <> 0";
            ((System.Activities.Activity<bool>)(_51)).Result = null;
            ((System.Activities.Activity)(_51)).DisplayName = "Visual basic value";
            _50.Condition = ((System.Activities.Activity<bool>)(_51));
            // Both optional arguments are set to null, so no iteration limit argument and no index
            // output are bound for this loop.
            _29.MaxIterations = ((System.Activities.InArgument<int>)(null));
            _29.CurrentIndex = ((System.Activities.OutArgument<int>)(null));
            ((System.Activities.Activity)(_29)).DisplayName = "While";
            // The loop is registered as "InterruptibleWhile_1" and placed after the
            // first-remainder Assign in the calculation stage.
            _26.Add(((System.Activities.Activity)(UiPath.Core.Activities.InterruptibleWhile)(this.Init(_29, "InterruptibleWhile_1"))));
            System.Collections.ObjectModel.Collection<System.Activities.Activity> _52 = _19.Activities;

            // resultat := b runs once, after the loop. For 48 and 18 it writes 6.
            System.Activities.Statements.Assign _53 = new System.Activities.Statements.Assign();
            System.Activities.Statements.Assign _54 = _53;
            System.Activities.OutArgument<int> _55 = new System.Activities.OutArgument<int>();
            System.Activities.OutArgument<int> _56 = _55;
            // "resultat" here names the activity's out argument, so this Assign is what delivers
            // the output.
            Microsoft.VisualBasic.Activities.VisualBasicReference<int> _57 = new Microsoft.VisualBasic.Activities.VisualBasicReference<int>();
            ((System.Activities.TextExpressionBase<System.Activities.Location<int>>)(_57)).ExpressionText = "resultat";
            ((System.Activities.Activity<System.Activities.Location<int>>)(_57)).Result = null;
            ((System.Activities.Activity)(_57)).DisplayName = "VisualBasicReference<Int32>";
            _56.Expression = ((System.Activities.Activity<System.Activities.Location<int>>)(_57));
            ((System.Activities.Argument)(_55)).EvaluationOrder = -1;
            _54.To = ((System.Activities.OutArgument)(_55));
            _53.Value = ((System.Activities.InArgument)(new System.Activities.InArgument<int>(((System.Activities.Activity<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("b"))))));
            ((System.Activities.Activity)(_53)).DisplayName = "Livraison du résultat";
            // The output Assign is the last child of the calculation Sequence, so it sees the
            // final value of b.
            _52.Add(((System.Activities.Activity)(System.Activities.Statements.Assign)(this.Init(_53, "Assign_7"))));
            ((System.Activities.Activity)(_19)).DisplayName = "Boucle de calcul";
            // The calculation Sequence is registered as "Sequence_3" and added after the
            // initialisation Sequence inside "Sequence_2".
            _18.Add(((System.Activities.Activity)(System.Activities.Statements.Sequence)(this.Init(_19, "Sequence_3"))));
            ((System.Activities.Activity)(_3)).DisplayName = "Calcul du PGCD";
            // The stage container is registered as "Sequence_2" and becomes the only child of the
            // outer Sequence.
            _2.Add(((System.Activities.Activity)(System.Activities.Statements.Sequence)(this.Init(_3, "Sequence_2"))));
            ((System.Activities.Activity)(_1)).DisplayName = "Calcul du PGCD";
            // The outer Sequence, which carries the three variables, is registered last as
            // "Sequence_1" and returned as the root of the implementation.
            return ((System.Activities.Statements.Sequence)(this.Init(_1, "Sequence_1")));
        }
        /// <summary>
        /// Holds the node-to-id entries collected during construction. GetImplementation copies
        /// them into IdRefDictionary each time it builds a tree.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Records a node built during construction in ConstructorIdRefDictionary and returns the
        /// same node. A node that is already present makes Dictionary.Add throw ArgumentException.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Replaced with a new copy on every GetImplementation call, so it only describes the most
        /// recently built tree.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Maps a node to its id string and returns the node, so it can be wrapped around an
        /// expression and cast back to the node's type. Registering the same node twice throws
        /// ArgumentException.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
