/*
 * Builds a workflow whose outer sequence fills three path strings, writes a log entry and then
 * opens a Python scope configured with those paths. Inside the scope, a nested sequence loads
 * MathOperations.py, calls its add method with 2 and 3, converts the returned Python object to
 * Int32 and shows it in a message box. The constructor registers the namespaces and assemblies
 * that the Visual Basic expression texts resolve against, plus a compiled expression root, and
 * defers tree construction to GetImplementation. Each build records every node with a string id
 * through Init into IdRefDictionary, which is first seeded from ConstructorIdRefDictionary.
 */
using System;
using System.Reflection;
using System.Activities;
using System.Activities.Statements;
using System.Activities.Expressions;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using Microsoft.VisualBasic.Activities;
using System.Collections;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Linq.Expressions;
using System.Xml;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Python;
using UiPath.Python.Activities;
using System.Security;

namespace Python_sample
{
    /// <summary>
    /// Component-model attributes: Browsable(true) keeps the activity visible to designers that
    /// read these attributes, and Category files it under the "Python sample" heading.
    /// </summary>
    [BrowsableAttribute(true)]
    [CategoryAttribute("Python sample")]
    public class Main : System.Activities.Activity
    {

        /// <summary>
        /// Resource lookup bound to the "Python_sample.Main" resources embedded in this assembly;
        /// GetImplementation reads keys rv10, rv13 and rv15 from it as expression texts, so those
        /// three expressions live only in the resources and not in this source.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("Python_sample.Main", typeof(Python_sample.Main).Assembly);
/// <summary>
/// Order matters here: ConstructorIdRefDictionary is created first because GetImplementation copies
/// it, and the Dictionary copy constructor throws ArgumentNullException on a null source.
/// </summary>
public Main()
{
    ConstructorIdRefDictionary = new Dictionary<object, string>();
    // Imports that the expression texts below may use without qualification, such as PythonObject
    // from UiPath.Python or String from System.
    System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new List<string>() {"System.Activities","System.Activities.Statements","System.Activities.Expressions","System.Activities.Validation","System.Activities.XamlIntegration","Microsoft.VisualBasic","Microsoft.VisualBasic.Activities","System","System.Collections","System.Collections.Generic","System.Collections.ObjectModel","System.Data","System.Diagnostics","System.Drawing","System.IO","System.Linq","System.Net.Mail","System.Xml","System.Xml.Linq","UiPath.Core","UiPath.Core.Activities","System.Windows.Markup","GlobalVariablesNamespace","GlobalConstantsNamespace","UiPath.Python","UiPath.Python.Activities","UiPath.Shared.Activities","System.Reflection","System.Linq.Expressions","System.Runtime.Serialization","System.Numerics"});
    // Each assembly name is wrapped in an AssemblyName inside an AssemblyReference; together they
    // form the set of assemblies that expression types may bind to in the implementation.
    System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new List<string>() {"Microsoft.VisualBasic","mscorlib","PresentationCore","PresentationFramework","System","System.Activities","System.ComponentModel.TypeConverter","System.Core","System.Data","System.Data.Common","System.Data.DataSetExtensions","System.Drawing","System.Drawing.Common","System.Drawing.Primitives","System.Linq","System.Net.Mail","System.ObjectModel","System.Private.CoreLib","System.Xaml","System.Xml","System.Xml.Linq","UiPath.System.Activities","WindowsBase","UiPath.Studio.Constants","UiPath.Python","UiPath.Python.Activities","System.Reflection.DispatchProxy","System.Reflection.TypeExtensions","System.Reflection.Metadata","System.Console","System.Configuration.ConfigurationManager","System.Security.Permissions","System.ComponentModel","System.Memory","System.Private.Uri","System.Private.ServiceModel","System.Collections","System.Collections.NonGeneric","System.Linq.Expressions","System.Runtime.Serialization.Formatters","System.Private.DataContractSerialization","System.Runtime.Serialization.Primitives","System.Runtime.Numerics","UiPath.System.Activities.ViewModels","UiPath.System.Activities.Design"}.Select(assemblyName => new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName(assemblyName) }).ToList());
// The tree is not built in the constructor; the runtime calls GetImplementation through this
// delegate when it needs the implementation, and each call yields a fresh set of activity objects.
this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
    // Attaches an instance of Namespace_d1d3.Main_Expressions as the compiled expression root for
    // this implementation, so evaluation of the expression texts below is tied to that object.
    System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_d1d3.Main_Expressions(this));
}
/// <summary>
/// Builds the inner scope body first, then the outer sequence that hosts it, and returns the outer
/// sequence as the root of the implementation.
/// </summary>
private System.Activities.Activity GetImplementation()
{
    // A new dictionary per build, copied from the constructor entries, so the Init calls below
    // never collide with keys from an earlier build.
    this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
    // These five variables are added to the outer sequence, so the Python scope and its nested
    // body can both read and write them.
    System.Activities.Variable<string> localAppDataPath = new System.Activities.Variable<string>();
    localAppDataPath.Name = "localAppDataPath";
    localAppDataPath.Modifiers = System.Activities.VariableModifiers.None;
    System.Activities.Variable<string> pythonLibraryPath = new System.Activities.Variable<string>();
    pythonLibraryPath.Name = "pythonLibraryPath";
    pythonLibraryPath.Modifiers = System.Activities.VariableModifiers.None;
    System.Activities.Variable<string> pythonPath = new System.Activities.Variable<string>();
    pythonPath.Name = "pythonPath";
    pythonPath.Modifiers = System.Activities.VariableModifiers.None;
    // The two PythonObject variables hold handles returned by the Python activities:
    // mathOperations receives the loaded script and sumResultPython the value returned by add.
    System.Activities.Variable<UiPath.Python.PythonObject> sumResultPython = new System.Activities.Variable<UiPath.Python.PythonObject>();
    sumResultPython.Name = "sumResultPython";
    sumResultPython.Modifiers = System.Activities.VariableModifiers.None;
    System.Activities.Variable<UiPath.Python.PythonObject> mathOperations = new System.Activities.Variable<UiPath.Python.PythonObject>();
    mathOperations.Name = "mathOperations";
    mathOperations.Modifiers = System.Activities.VariableModifiers.None;
    // The rv10, rv13 and rv15 values are Visual Basic expression texts read from resources; the
    // other editValue strings are literal expression texts, display names or type labels.
    string editValue_0 = _rm.GetString("rv10");
    string editValue_1 = "VisualBasicReference<String>";
    // Expression text that appends a fixed relative folder, ending in a backslash, to
    // localAppDataPath; it reads the variable that the first operation of the same Multiple Assign
    // sets.
    string editValue_2 = "localAppDataPath+\"\\Programs\\Python\\Python312\\\"";
    string editValue_3 = _rm.GetString("rv13");
    string editValue_4 = "Multiple Assign";
    string editValue_5 = _rm.GetString("rv15");
    string editValue_6 = "Log Message";
    // Single-argument delegate that becomes PythonScope.Body; its argument is named
    // PythonEngineSessionProperty, and none of the expressions in the body refer to it by that
    // name.
    System.Activities.ActivityAction<System.Object> activityAction_1 = new System.Activities.ActivityAction<System.Object>();
    System.Activities.DelegateInArgument<System.Object> delegateInArgument_1 = new System.Activities.DelegateInArgument<System.Object>();
    string editValue_7 = "PythonEngineSessionProperty";
    string editValue_8 = "ActivityAction`1";
    // sumResult is declared on the inner sequence, so it exists only while the scope body runs and
    // the outer activities cannot see it.
    System.Activities.Variable<System.Int32> sumResult = new System.Activities.Variable<System.Int32>();
    string editValue_9 = "MathOperations.py";
    string editValue_10 = "Literal<String>";
    string editValue_11 = "VisualBasicReference<PythonObject>";
    string editValue_12 = "Load Python Script";
    string editValue_13 = "add";
    string editValue_14 = "new Object() {2,3}";
    string editValue_15 = "Invoke Python Method";
    string editValue_16 = "VisualBasicReference<Int32>";
    string editValue_17 = "Get Python Object";
    string editValue_18 = "Literal<TimeSpan>";
    string editValue_19 = "Message Box";
    string editValue_20 = "Do";
    string editValue_21 = "Python Scope";
    string editValue_22 = "Main Sequence";
    delegateInArgument_1.Name = editValue_7;
    activityAction_1.Argument = delegateInArgument_1;
    (activityAction_1 as System.Activities.ActivityDelegate).DisplayName = editValue_8;
    sumResult.Name = "sumResult";
    sumResult.Modifiers = System.Activities.VariableModifiers.None;
    // Second name for the same delegate instance: its Handler is set through this alias after the
    // body is built, and it is then passed to the scope.
    System.Activities.ActivityAction<System.Object> activityAction_2 = activityAction_1;
    System.Activities.Statements.Sequence sequence_1 = new System.Activities.Statements.Sequence();
    sequence_1.Variables.Add(sumResult);
        System.Collections.ObjectModel.Collection<System.Activities.Activity> sequence_1_1 = sequence_1.Activities;
        // Load Python Script takes the file name as a literal and leaves Code null, so the script
        // comes from MathOperations.py only.
        UiPath.Python.Activities.LoadScript loadScript_1 = new UiPath.Python.Activities.LoadScript();
        System.Activities.InArgument<string> inArgument_1 = new System.Activities.InArgument<string>();
        System.Activities.Expressions.Literal<string> literal_1 = new System.Activities.Expressions.Literal<string>();
        literal_1.Value = editValue_9;
        literal_1.DisplayName = editValue_10;
        inArgument_1.Expression = literal_1;
        loadScript_1.ScriptFile = inArgument_1;
        loadScript_1.Code = null;
        System.Activities.OutArgument<UiPath.Python.PythonObject> outArgument_1 = new System.Activities.OutArgument<UiPath.Python.PythonObject>();
        // The loaded script is written into the outer mathOperations variable, which the Invoke
        // Python Method step below reads as its Instance.
        Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject> visualBasicReference_1 = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject>();
        visualBasicReference_1.ExpressionText = "mathOperations";
        visualBasicReference_1.DisplayName = editValue_11;
        outArgument_1.Expression = visualBasicReference_1;
        loadScript_1.Result = outArgument_1;
        loadScript_1.DisplayName = editValue_12;
// Records the node under its id; each Init key is a distinct object, so this Add succeeds once per
// build.
Init(loadScript_1, "LoadScript_1");
        sequence_1_1.Add(loadScript_1);
        System.Collections.ObjectModel.Collection<System.Activities.Activity> sequence_1_2 = sequence_1.Activities;
        // Calls a method on the loaded script; Instance, Name and Parameters give the target
        // object, the method name "add" and the positional arguments.
        UiPath.Python.Activities.InvokeMethod invokeMethod_1 = new UiPath.Python.Activities.InvokeMethod();
        System.Activities.InArgument<UiPath.Python.PythonObject> inArgument_2 = new System.Activities.InArgument<UiPath.Python.PythonObject>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject> visualBasicValue_1 = new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject>();
        visualBasicValue_1.ExpressionText = "mathOperations";
        inArgument_2 = visualBasicValue_1;
        invokeMethod_1.Instance = inArgument_2;
        System.Activities.InArgument<string> inArgument_3 = new System.Activities.InArgument<string>();
        System.Activities.Expressions.Literal<string> literal_2 = new System.Activities.Expressions.Literal<string>();
        literal_2.Value = editValue_13;
        literal_2.DisplayName = editValue_10;
        inArgument_3.Expression = literal_2;
        invokeMethod_1.Name = inArgument_3;
        System.Activities.InArgument<System.Collections.Generic.IEnumerable<System.Object>> inArgument_4 = new System.Activities.InArgument<System.Collections.Generic.IEnumerable<System.Object>>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.Generic.IEnumerable<System.Object>> visualBasicValue_2 = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.Generic.IEnumerable<System.Object>>();
        // Visual Basic array literal; an Object() array satisfies IEnumerable<Object>, so the call
        // receives two positional arguments, 2 then 3, boxed as integers.
        visualBasicValue_2.ExpressionText = editValue_14;
        inArgument_4 = visualBasicValue_2;
        invokeMethod_1.Parameters = inArgument_4;
        System.Activities.OutArgument<UiPath.Python.PythonObject> outArgument_2 = new System.Activities.OutArgument<UiPath.Python.PythonObject>();
        Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject> visualBasicReference_2 = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Python.PythonObject>();
        visualBasicReference_2.ExpressionText = "sumResultPython";
        visualBasicReference_2.DisplayName = editValue_11;
        outArgument_2.Expression = visualBasicReference_2;
        // The raw Python return value is kept as a PythonObject in sumResultPython; it does not
        // become a .NET number until the Get Python Object step.
        invokeMethod_1.Result = outArgument_2;
        invokeMethod_1.DisplayName = editValue_15;
Init(invokeMethod_1, "InvokeMethod_1");
        sequence_1_2.Add(invokeMethod_1);
        System.Collections.ObjectModel.Collection<System.Activities.Activity> sequence_1_3 = sequence_1.Activities;
        // GetObject<Int32> reads sumResultPython and converts it to Int32 into sumResult; changing
        // the type argument here requires matching changes to sumResult and to the label on the
        // reference expression.
        UiPath.Python.Activities.GetObject<System.Int32> getObject_1 = new UiPath.Python.Activities.GetObject<System.Int32>();
        System.Activities.InArgument<UiPath.Python.PythonObject> inArgument_5 = new System.Activities.InArgument<UiPath.Python.PythonObject>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject> visualBasicValue_3 = new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Python.PythonObject>();
        visualBasicValue_3.ExpressionText = "sumResultPython";
        inArgument_5 = visualBasicValue_3;
        getObject_1.PythonObject = inArgument_5;
        System.Activities.OutArgument<System.Int32> outArgument_3 = new System.Activities.OutArgument<System.Int32>();
        Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32> visualBasicReference_3 = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>();
        visualBasicReference_3.ExpressionText = "sumResult";
        visualBasicReference_3.DisplayName = editValue_16;
        outArgument_3.Expression = visualBasicReference_3;
        getObject_1.Result = outArgument_3;
        getObject_1.DisplayName = editValue_17;
Init(getObject_1, "GetObject`1_2");
        sequence_1_3.Add(getObject_1);
        System.Collections.ObjectModel.Collection<System.Activities.Activity> sequence_1_4 = sequence_1.Activities;
        // Shows sumResult through an Object-typed argument, so the Int32 is boxed before display.
        UiPath.Core.Activities.MessageBox messageBox_1 = new UiPath.Core.Activities.MessageBox();
        System.Activities.InArgument<System.Object> inArgument_6 = new System.Activities.InArgument<System.Object>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object> visualBasicValue_4 = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>();
        visualBasicValue_4.ExpressionText = "sumResult";
        inArgument_6 = visualBasicValue_4;
        messageBox_1.Text = inArgument_6;
        System.Activities.InArgument<System.TimeSpan> inArgument_7 = new System.Activities.InArgument<System.TimeSpan>();
        System.Activities.Expressions.Literal<System.TimeSpan> literal_3 = new System.Activities.Expressions.Literal<System.TimeSpan>();
        // The string is parsed with the TimeSpan TypeConverter; "00:00:00" yields TimeSpan.Zero,
        // the value passed as AutoCloseAfter.
        literal_3.Value = (System.TimeSpan)(TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom(@"00:00:00"));
        literal_3.DisplayName = editValue_18;
        inArgument_7.Expression = literal_3;
        messageBox_1.AutoCloseAfter = inArgument_7;
        // Buttons, Caption, TopMost and ChosenButton are explicitly left unset.
        messageBox_1.Buttons = null;
        messageBox_1.Caption = null;
        messageBox_1.TopMost = null;
        messageBox_1.ChosenButton = null;
        messageBox_1.DisplayName = editValue_19;
Init(messageBox_1, "MessageBox_1");
        sequence_1_4.Add(messageBox_1);
    sequence_1.DisplayName = editValue_20;
Init(sequence_1, "Sequence_3");
    (activityAction_2 as System.Activities.ActivityDelegate).Handler = sequence_1;
    // Outer sequence: owns the five variables declared above and runs Multiple Assign, Log Message
    // and Python Scope in that order.
    System.Activities.Statements.Sequence sequence_2 = new System.Activities.Statements.Sequence();
    sequence_2.Variables.Add(localAppDataPath);
    sequence_2.Variables.Add(pythonLibraryPath);
    sequence_2.Variables.Add(pythonPath);
    sequence_2.Variables.Add(sumResultPython);
    sequence_2.Variables.Add(mathOperations);
        System.Collections.ObjectModel.Collection<System.Activities.Activity> sequence_2_1 = sequence_2.Activities;
        // Three assignments grouped in one activity: localAppDataPath from rv10, pythonPath from
        // the folder expression above, and pythonLibraryPath from rv13.
        UiPath.Core.Activities.MultipleAssign multipleAssign_1 = new UiPath.Core.Activities.MultipleAssign();
        System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation> list_1 = new System.Collections.Generic.List<UiPath.Core.Activities.AssignOperation>();
        UiPath.Core.Activities.AssignOperation assignOperation_1 = new UiPath.Core.Activities.AssignOperation();
        System.Activities.OutArgument<System.String> outArgument_4 = new System.Activities.OutArgument<System.String>();
        Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> visualBasicReference_4 = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>();
        visualBasicReference_4.ExpressionText = "localAppDataPath";
        visualBasicReference_4.DisplayName = editValue_1;
        outArgument_4.Expression = visualBasicReference_4;
        // AssignOperation.To is the untyped OutArgument base type, so the typed
        // OutArgument<String> is cast to it; the same cast appears on each of the three
        // operations.
        assignOperation_1.To = (outArgument_4 as System.Activities.OutArgument);
        System.Activities.InArgument<System.String> inArgument_8 = new System.Activities.InArgument<System.String>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<System.String> visualBasicValue_5 = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>();
        visualBasicValue_5.ExpressionText = editValue_0;
        inArgument_8 = visualBasicValue_5;
        assignOperation_1.Value = inArgument_8;
        assignOperation_1.DisplayName = null;
Init(assignOperation_1, "AssignOperation_1");
        list_1.Add(assignOperation_1);
        UiPath.Core.Activities.AssignOperation assignOperation_2 = new UiPath.Core.Activities.AssignOperation();
        System.Activities.OutArgument<System.String> outArgument_5 = new System.Activities.OutArgument<System.String>();
        Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> visualBasicReference_5 = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>();
        visualBasicReference_5.ExpressionText = "pythonPath";
        visualBasicReference_5.DisplayName = editValue_1;
        outArgument_5.Expression = visualBasicReference_5;
        assignOperation_2.To = (outArgument_5 as System.Activities.OutArgument);
        System.Activities.InArgument<System.String> inArgument_9 = new System.Activities.InArgument<System.String>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<System.String> visualBasicValue_6 = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>();
        visualBasicValue_6.ExpressionText = editValue_2;
        inArgument_9 = visualBasicValue_6;
        assignOperation_2.Value = inArgument_9;
        assignOperation_2.DisplayName = null;
Init(assignOperation_2, "AssignOperation_2");
        list_1.Add(assignOperation_2);
        UiPath.Core.Activities.AssignOperation assignOperation_3 = new UiPath.Core.Activities.AssignOperation();
        System.Activities.OutArgument<System.String> outArgument_6 = new System.Activities.OutArgument<System.String>();
        Microsoft.VisualBasic.Activities.VisualBasicReference<System.String> visualBasicReference_6 = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>();
        visualBasicReference_6.ExpressionText = "pythonLibraryPath";
        visualBasicReference_6.DisplayName = editValue_1;
        outArgument_6.Expression = visualBasicReference_6;
        assignOperation_3.To = (outArgument_6 as System.Activities.OutArgument);
        System.Activities.InArgument<System.String> inArgument_10 = new System.Activities.InArgument<System.String>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<System.String> visualBasicValue_7 = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>();
        visualBasicValue_7.ExpressionText = editValue_3;
        inArgument_10 = visualBasicValue_7;
        assignOperation_3.Value = inArgument_10;
        assignOperation_3.DisplayName = null;
Init(assignOperation_3, "AssignOperation_3");
        list_1.Add(assignOperation_3);
        // The list order is localAppDataPath, pythonPath, pythonLibraryPath, and pythonPath's
        // expression reads localAppDataPath.
        multipleAssign_1.AssignOperations = list_1;
        multipleAssign_1.DisplayName = editValue_4;
Init(multipleAssign_1, "MultipleAssign_1");
        // Must stay ahead of the Python scope in sequence_2, because the scope reads pythonPath
        // and pythonLibraryPath as inputs.
        sequence_2_1.Add(multipleAssign_1);
        // Logs the value of the rv15 expression; Level is left null.
        UiPath.Core.Activities.LogMessage logMessage_1 = new UiPath.Core.Activities.LogMessage();
        System.Activities.InArgument<System.Object> inArgument_11 = new System.Activities.InArgument<System.Object>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object> visualBasicValue_8 = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>();
        visualBasicValue_8.ExpressionText = editValue_5;
        inArgument_11 = visualBasicValue_8;
        logMessage_1.Message = inArgument_11;
        logMessage_1.Level = null;
        logMessage_1.DisplayName = editValue_6;
Init(logMessage_1, "LogMessage_1");
        sequence_2_1.Add(logMessage_1);
        // Python Scope: Version Auto, interpreter folder from pythonPath, library path from
        // pythonLibraryPath, x64 target, no console window, and Isolated set to true.
        UiPath.Python.Activities.PythonScope pythonScope_1 = new UiPath.Python.Activities.PythonScope();
        pythonScope_1.Version = UiPath.Python.Version.Auto;
        System.Activities.InArgument<System.String> inArgument_12 = new System.Activities.InArgument<System.String>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<System.String> visualBasicValue_9 = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>();
        visualBasicValue_9.ExpressionText = "pythonPath";
        inArgument_12 = visualBasicValue_9;
        pythonScope_1.Path = inArgument_12;
        System.Activities.InArgument<System.String> inArgument_13 = new System.Activities.InArgument<System.String>();
        Microsoft.VisualBasic.Activities.VisualBasicValue<System.String> visualBasicValue_10 = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>();
        visualBasicValue_10.ExpressionText = "pythonLibraryPath";
        inArgument_13 = visualBasicValue_10;
        pythonScope_1.LibraryPath = inArgument_13;
        pythonScope_1.TargetPlatform = UiPath.Python.TargetPlatform.x64;
        // WorkingFolder and OperationTimeout are left null, so the relative name MathOperations.py
        // in the body is passed to the script loader as written.
        pythonScope_1.WorkingFolder = null;
        pythonScope_1.OperationTimeout = null;
        // The scope runs the delegate built above as its body, which is how the load, invoke and
        // convert steps run inside this scope.
        pythonScope_1.Body = activityAction_2;
        pythonScope_1.ShowConsole = false;
        pythonScope_1.Isolated = true;
        pythonScope_1.DisplayName = editValue_21;
Init(pythonScope_1, "PythonScope_1");
        sequence_2_1.Add(pythonScope_1);
    sequence_2.DisplayName = editValue_22;
// Init runs on the root last, after every child has been registered.
Init(sequence_2, "Sequence_1");
    return sequence_2;
}
/// <summary>
/// Seed entries that each GetImplementation call copies into IdRefDictionary; filled through
/// InitFromConstructor.
/// </summary>
internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
/// <summary>
/// Adds a node with its id to the constructor map and returns the same node; Dictionary.Add throws
/// ArgumentException if that node is already present.
/// </summary>
private object InitFromConstructor(object node, string idRef)
{
    ConstructorIdRefDictionary.Add(node, idRef);
    return node;
}
/// <summary>
/// Maps each activity node of the latest build to its id string, such as loadScript_1 to
/// "LoadScript_1"; the whole dictionary is replaced on every GetImplementation call.
/// </summary>
internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
/// <summary>
/// Registers a node under its id and returns it unchanged; a second Init of the same node in one
/// build throws ArgumentException from Dictionary.Add.
/// </summary>
private object Init(object node, string idRef)
{
    IdRefDictionary.Add(node, idRef);
    return node;
}
    }
}
