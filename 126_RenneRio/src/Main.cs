/*
 * Builds at run time a workflow that asks the user for a prompt in an input dialog, sends it
 * through an Integration Service connector call configured for a chat completion, and shows the
 * answer in a message box. The constructor registers the namespaces and assemblies that expression
 * text resolves against, sets Implementation to a delegate and attaches
 * Expressions.Main_Expressions as the compiled expression root. When the runtime calls
 * GetImplementation, it builds two string variables, the connector's field objects and a
 * three-step Sequence. The variables carry the data: the dialog writes promtChatGPT, the connector
 * reads it and writes reponseChatGPT, and the message box reads that. Every built activity passes
 * through Init, which records it in IdRefDictionary, so that dictionary must be reset at the start
 * of each build.
 */
namespace RenneRio {
    /// <summary>
    /// These attributes make the activity visible in the designer and group it under the "RenneRio"
    /// category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("RenneRio")]
    public class Main : System.Activities.Activity {
        /// <summary>
        /// The base name "RenneRio.Main" must match the name of the embedded resource file in this
        /// assembly. If it does not, a lookup such as "rv12" throws
        /// MissingManifestResourceException.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("RenneRio.Main", typeof(Main).Assembly);
        /// <summary>
        /// The dictionary has to exist before anything else runs, because InitFromConstructor adds
        /// to it and GetImplementation copies it. The Dictionary copy constructor throws
        /// ArgumentNullException on null, so leaving this out would break every build. Nothing in
        /// the constructor registers a node, so it stays empty here.
        /// </summary>
        public Main() {
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Expression text such as "promtChatGPT" or the message box concatenation resolves
            // type and member names against these imports. Removing a namespace that an expression
            // relies on stops that expression from resolving. The SWEntities entry is the
            // namespace of the type used by the Jit_v2_sub_chat_sub_completion output field.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.ObjectModel.Collection<System.String>(new string[] {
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
                        "GlobalVariablesNamespace",
                        "GlobalConstantsNamespace",
                        "UiPath.IntegrationService.Activities.Runtime.Models",
                        "System.ComponentModel",
                        "UiPath.IntegrationService.Activities.Runtime.Helpers.TypeDetailsCustomization",
                        "UiPath.IntegrationService.Activities.Runtime.Activities",
                        "UiPath.Platform.Activities",
                        "UiPath.IntegrationService.Activities.Runtime.Models.FilterBuilder",
                        "System.Runtime.Serialization",
                        "UiPath.IntegrationService.Activities.SWEntities.C0A7AD062D7_v2_sub_chat_sub_completion_Create.Bundle",
                        "System.Reflection",
                        "System.Linq.Expressions"}));
            // Each reference gives only a simple assembly name with no version, culture or key, so
            // the assembly actually loaded is whichever one that name resolves to. These
            // references pair with the namespace list above: types in the imported namespaces must
            // live in one of these assemblies for expressions to compile.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.ObjectModel.Collection<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
                        new System.Activities.Expressions.AssemblyReference() {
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
                            AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.IntegrationService.Activities.Runtime")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("C0A7AD062D7_v2_sub_c.gqfct2vjr1B1IZqez3aOmB33")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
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
                            AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")}}));
            // The body is not built here. Implementation is a delegate the runtime calls when it
            // needs the body, and each call produces a fresh tree of variables, field objects and
            // activities.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Registers the Main_Expressions instance, built around this activity, as the object
            // that provides compiled forms of the implementation's expressions. The expression
            // texts below must stay in step with what that object provides.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Expressions.Main_Expressions(this));
        }
        /// <summary>
        /// Assembles the whole body in one pass. It creates the two variables, then one FieldObject
        /// per connector field, then the Sequence with its three children. Each child, and the
        /// Sequence itself, is registered through Init with a fixed id string. It returns the
        /// Sequence as the root activity.
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // Starts each build from a copy of the constructor entries, so registrations from an
            // earlier build do not pile up. IdRefDictionary is null until this line runs, so any
            // Init call placed before it would throw NullReferenceException.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The variable is added to Main_Sequence, which scopes it to all three children. Its
            // Name must match the expression texts that use it, including the spelling: the prompt
            // field's VisualBasicValue and the dialog's Result reference.
            System.Activities.Variable<System.String> promtChatGPT = new System.Activities.Variable<System.String> {
                Name = "promtChatGPT",
                Modifiers = System.Activities.VariableModifiers.None};
            // The out_text field writes into this variable by name and the message box reads it,
            // so renaming it means changing both expression texts.
            System.Activities.Variable<System.String> reponseChatGPT = new System.Activities.Variable<System.String> {
                Name = "reponseChatGPT",
                Modifiers = System.Activities.VariableModifiers.None};
            // Passed unchanged as the connector's UiPathActivityTypeId.
            string IDRef_1 = "296e94c2-5189-3dec-8228-e1d757da7de8";
            // Passed unchanged as the connector's ConnectionId.
            string IDRef_2 = "00000000-0000-0000-0000-000000000000";
            // Read once per build. If the resource file exists but has no "rv12" entry, GetString
            // returns null, and the connector's Configuration is then null rather than the build
            // failing here.
            string localConfiguration = this._rm.GetString("rv12");
            // The model name is a compile-time literal, so changing it means editing this value.
            // Like the other literal-valued fields, it sets EvaluationOrder to -1 on its
            // InArgument.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject model = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "model",
                Value = new System.Activities.InArgument<string>() {
                    Expression = new System.Activities.Expressions.Literal<System.String> {
                        Value = "gpt-3.5-turbo",
                        DisplayName = "Literal<String>",
                        Result = null}, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // Unlike the literal fields, this value is evaluated when the connector runs. It reads
            // promtChatGPT, so it sees whatever text the input dialog stored there one step
            // earlier.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject prompt = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "prompt",
                Value = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("promtChatGPT")),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // This field, _file and image_url set no Value at all. That differs from instruction,
            // _stop and user, which carry an InArgument whose Expression is null.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject image_type = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "image_type",
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject _file = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "_file",
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject image_url = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "image_url",
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // Listed among the connector's fields, but the InArgument has a null Expression, so no
            // value is bound.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject instruction = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "instruction",
                Value = new System.Activities.InArgument<System.String> {
                    Expression = null, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // Fixed integer literal of 1920 for this field, set at build time.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject max_tokens = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "max_tokens",
                Value = new System.Activities.InArgument<System.Int32>() {
                    Expression = new System.Activities.Expressions.Literal<System.Int32> {
                        Value = 1920, DisplayName = "Literal<Int32>", Result = null}, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // Fixed integer literal of 1.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject n = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "n",
                Value = new System.Activities.InArgument<System.Int32>() {
                    Expression = new System.Activities.Expressions.Literal<System.Int32> {
                        Value = 1, DisplayName = "Literal<Int32>", Result = null}, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // Double literal 1D. The top_p field below uses the same value and construction.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject temperature = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "temperature",
                Value = new System.Activities.InArgument<System.Double>() {
                    Expression = new System.Activities.Expressions.Literal<System.Double> {
                        Value = 1D, DisplayName = "Literal<Double>", Result = null}, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject top_p = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "top_p",
                Value = new System.Activities.InArgument<System.Double>() {
                    Expression = new System.Activities.Expressions.Literal<System.Double> {
                        Value = 1D, DisplayName = "Literal<Double>", Result = null}, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // Same pattern as instruction: listed, but with no bound expression.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject _stop = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "_stop",
                Value = new System.Activities.InArgument<System.String> {
                    Expression = null, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // The integer literal 0 is implicitly converted to a double 0.0 to fit
            // Literal<Double>. The frequency_penalty field below does the same.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject presence_penalty = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "presence_penalty",
                Value = new System.Activities.InArgument<System.Double>() {
                    Expression = new System.Activities.Expressions.Literal<System.Double> {
                        Value = 0, DisplayName = "Literal<Double>", Result = null}, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject frequency_penalty = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "frequency_penalty",
                Value = new System.Activities.InArgument<System.Double>() {
                    Expression = new System.Activities.Expressions.Literal<System.Double> {
                        Value = 0, DisplayName = "Literal<Double>", Result = null}, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // Same pattern as instruction and _stop: listed, but with no bound expression.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject user = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "user",
                Value = new System.Activities.InArgument<System.String> {
                    Expression = null, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // This is the only field that carries the reply back into the workflow. Its
            // OutArgument is a VisualBasicReference to reponseChatGPT, so whatever the connector
            // assigns to it lands in that variable for the message box.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject out_text = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "out_text",
                Value = new System.Activities.OutArgument<System.String> {
                    Expression = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> {
                        ExpressionText = "reponseChatGPT", DisplayName = "VisualBasicReference<String>", Result = null}, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // Typed with the generated entity class from the imported SWEntities namespace. Its
            // Expression is null, so this output is not stored anywhere in the workflow.
            UiPath.IntegrationService.Activities.Runtime.Models.FieldObject Jit_v2_sub_chat_sub_completion = new global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject {
                Name = "Jit_v2_sub_chat_sub_completion",
                Value = new System.Activities.OutArgument<UiPath.IntegrationService.Activities.SWEntities.C0A7AD062D7_v2_sub_chat_sub_completion_Create.Bundle.v2_sub_chat_sub_completion_Create> {
                    Expression = null, EvaluationOrder = -1},
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.Regular};
            // A Sequence runs its children one after another in the order they are added: dialog,
            // then connector, then message box. That order is what lets each step read the
            // variable the previous step wrote.
            System.Activities.Statements.Sequence Main_Sequence = new System.Activities.Statements.Sequence();
            // Declaring both variables on the Sequence makes them visible to every child.
            Main_Sequence.Variables.Add(promtChatGPT);
            Main_Sequence.Variables.Add(reponseChatGPT);
            // The dialog's Result is a reference to promtChatGPT, so the text the user enters
            // becomes the prompt for the next step. IsPassword is false and TopMost is the literal
            // false. The Init wrapper registers the activity under "InputDialog_1" before it is
            // added.
            Main_Sequence.Activities.Add((System.Activities.Activity)this.Init(new UiPath.Core.Activities.InputDialog {
                Title = new System.Activities.InArgument<System.String> {
                    Expression = new System.Activities.Expressions.Literal<System.String> {
                        Value = "LLM ChatGPT", DisplayName = "Literal<String>", Result = null}, EvaluationOrder = -1},
                Label = new System.Activities.InArgument<System.String> {
                    Expression = new System.Activities.Expressions.Literal<System.String> {
                        Value = "Prompt ChatGPT", DisplayName = "Literal<String>", Result = null}, EvaluationOrder = -1},
                Options = null, OptionsString = null, IsPassword = false,
                TopMost = new System.Activities.InArgument<System.Boolean> {
                    Expression = new System.Activities.Expressions.Literal<System.Boolean> {
                        Value = false, DisplayName = "Literal<Boolean>", Result = null}, EvaluationOrder = -1},
                Result = new System.Activities.OutArgument<System.String> {
                    Expression = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> {
                        ExpressionText = "promtChatGPT", DisplayName = "VisualBasicReference<String>", Result = null}, EvaluationOrder = -1},
                DisplayName = "Saisie du promt ChatGPT"}, "InputDialog_1"));
            // Combines the type id, connection id and resource configuration with the field
            // collection into one connector call, and registers it under "ConnectorActivity_1".
            // Its only link to the rest of the workflow runs through the prompt and out_text field
            // values.
            Main_Sequence.Activities.Add((System.Activities.Activity)this.Init(new UiPath.IntegrationService.Activities.Runtime.Activities.ConnectorActivity {
                UiPathActivityTypeId = IDRef_1,
                ConnectionId = IDRef_2,
                Configuration = localConfiguration,
                FieldObjects = new System.Collections.ObjectModel.Collection<global::UiPath.IntegrationService.Activities.Runtime.Models.FieldObject>() {
                    // Every FieldObject built above is listed here. A field object that is created
                    // but left out of this collection never reaches the connector, and its values
                    // are ignored.
                    model,
                    prompt,
                    image_type,
                    _file,
                    image_url,
                    instruction,
                    max_tokens,
                    n,
                    temperature,
                    top_p,
                    _stop,
                    presence_penalty,
                    frequency_penalty,
                    user,
                    out_text,
                    Jit_v2_sub_chat_sub_completion}, DisplayName = "Interrogation ChatGPT "}, "ConnectorActivity_1"));
            // The message text is a VB expression that joins a fixed label with reponseChatGPT. VB
            // string concatenation with + treats a Nothing string as empty, so an unset reply
            // shows only the label.
            Main_Sequence.Activities.Add((System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox {
                Text = new System.Activities.InArgument<System.Object>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"Réponse ChatGPT : \" + reponseChatGPT")),
                AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan> {
                    Expression = new System.Activities.Expressions.Literal<System.TimeSpan> {
                        Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00"), DisplayName = "Literal<TimeSpan>", Result = null}, EvaluationOrder = -1},
                ChosenButton = null, Buttons = null, Caption = null, TopMost = null,
                DisplayName = "Affichage de la réponse"}, "MessageBox_1"));
            Main_Sequence.DisplayName = "Main Sequence";
            // The root Sequence goes through Init as well, so the dictionary ends each build with
            // four entries beyond the constructor copy: the three children and "Sequence_1".
            // Dictionary.Add throws ArgumentException if the same node object is registered twice.
            return (System.Activities.Activity)this.Init(Main_Sequence, "Sequence_1");
        }
        #region Constructor Optimization
        /// <summary>
        /// Holds node-to-id entries made while the constructor runs. GetImplementation copies it as
        /// the starting content of IdRefDictionary. Its setter is internal, so code elsewhere in
        /// the assembly can replace it.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {
            get; set;
        }
        /// <summary>
        /// Records the node under its id string and returns the same object, so a call can wrap a
        /// node where it is created. Adding the same node twice throws ArgumentException, because
        /// the dictionary is keyed by object.
        /// </summary>
        private object InitFromConstructor(object node, string idRef) {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        #endregion
        #region Init Optimization
        /// <summary>
        /// Maps each activity object from the current build to its id string, such as
        /// "MessageBox_1". It is null until the first GetImplementation call, and each later build
        /// replaces it with a fresh copy.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {
            get; set;
        }
        /// <summary>
        /// Returns the node unchanged as object, so each caller casts it back to Activity. This
        /// lets registration happen inline as each activity is constructed. It needs
        /// IdRefDictionary to be set first, and it throws if the same node is added twice.
        /// </summary>
        private object Init(object node, string idRef) {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
        #endregion


    }
}
