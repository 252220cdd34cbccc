/*
 * Defines a workflow activity that opens the workbook Sportifs.xlsm in Excel, reads the SPORTIFS
 * sheet into a DataTable, turns that table into text and then shows a message box. The constructor
 * sets up the input argument and the namespaces and assemblies the Visual Basic expressions need.
 * It then hands GetImplementation to the runtime as the factory for the activity tree. Each time
 * GetImplementation runs it builds a new tree and passes every node through Init, which records
 * the node and its ID reference in IdRefDictionary, seeded from ConstructorIdRefDictionary.
 */
using System;
using System.Collections.Generic;
using System.Linq;
namespace CalvoLio
{
  /// <summary>
  ///   Classe representant le workflow
  /// </summary>
  [System.ComponentModel.CategoryAttribute("CalvoLio")]
  [System.ComponentModel.BrowsableAttribute(true)]
  public class Main : System.Activities.Activity
  {
    /// <summary>
    ///   Accessor pour argument
    /// </summary>
    [System.ComponentModel.CategoryAttribute("Input")]
    public System.Activities.InArgument<string> A2 { get; set; }
    
    #region Dependency injection Overrides
    
    /// <summary>
    ///   ResourceManager for translations
    /// </summary>
    private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("CalvoLio.Main", typeof(Main).Assembly);

    /// <summary>
    /// Order matters here: the constructor dictionary must exist before anything is recorded in it,
    /// and the tree itself is not built here but later, on demand, through the Implementation
    /// delegate.
    /// </summary>
    public Main()
    {
      // Created first because GetImplementation copies it, so a null here would make every later
      // build fail.
      this.ConstructorIdRefDictionary = new Dictionary<object, string>();
      // A2 gets an argument object with no expression, so the property is never null even when the
      // caller binds nothing to it.
      System.Activities.InArgument<string> __A2 = new System.Activities.InArgument<string>();
      __A2.Expression = null;
      __A2.EvaluationOrder = -1;
      this.A2 = __A2;
      // These imports are the namespaces in scope when the Visual Basic expression text below,
      // such as "donnesLues", is resolved.
      System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[]
      {
        "GlobalConstantsNamespace", "GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities",
        "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements",
        "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic",
        "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq",
        "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "System.Xml.Serialization",
        "UiPath.Core", "UiPath.Core.Activities", "UiPath.Excel", "System.Reflection", "System.ComponentModel",
        "System.Runtime.Serialization"
      });
      // Each assembly name becomes an AssemblyReference, so the expressions can resolve the Excel,
      // DataTable and core workflow types they use.
      System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new string[]
      {
        "Microsoft.VisualBasic", "mscorlib", "PresentationCore", "PresentationFramework", "System", "System.Activities",
        "System.Collections", "System.ComponentModel", "System.ComponentModel.Primitives", "System.ComponentModel.TypeConverter",
        "System.Core", "System.Data", "System.Data.Common", "System.Drawing", "System.Linq", "System.Memory",
        "System.ObjectModel", "System.Private.CoreLib", "System.ServiceModel", "System.ValueTuple", "System.Xaml",
        "System.Xml", "System.Xml.Linq", "UiPath.Excel", "UiPath.Excel.Activities", "UiPath.System.Activities",
        "UiPath.System.Activities.Design", "UiPath.Workflow", "WindowsBase", "UiPath.Studio.Constants",
        "System.Reflection.DispatchProxy", "System.Reflection.TypeExtensions", "System.Reflection.Metadata",
        "System.ComponentModel.EventBasedAsync", "System.Private.ServiceModel", "System.Private.DataContractSerialization",
        "System.Runtime.Serialization.Formatters", "System.Runtime.Serialization.Primitives"
      }.Select(name => new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName(name) }).ToList());
      // The runtime calls this delegate when it needs the activity's children, so the tree is
      // rebuilt on each call rather than stored in a field.
      this.Implementation = this.GetImplementation;
      // Registers a compiled expression root for this activity, so the text expressions in the
      // tree are served through precompiled code rather than compiled at run time.
      System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_c060.Main_Expressions(this));
    }
    
    /// <summary>
    /// Builds two levels: an outer Sequence holding an ExcelApplicationScope, whose body is an
    /// action receiving the opened workbook and running an inner Sequence of read, convert and
    /// display steps.
    /// </summary>
    private System.Activities.Activity GetImplementation()
    {
      // A fresh copy on each call keeps the entries made in the constructor and drops the nodes of
      // any earlier build, so the dictionary does not grow with every rebuild.
      this.IdRefDictionary = new Dictionary<object, string>(this.ConstructorIdRefDictionary);
      // The scope passes the workbook it opens into this action through workbookArgument, which is
      // how the inner activities act on that workbook.
      var workbookAction = new System.Activities.ActivityAction<UiPath.Excel.WorkbookApplication>();
      var workbookArgument = new System.Activities.DelegateInArgument<UiPath.Excel.WorkbookApplication>();
      // The expressions below find this variable by its Name string "donnesLues", not by the C#
      // identifier, so a rename must change the Name and every expression text together.
      var donneesLues = new System.Activities.Variable<System.Data.DataTable>()
      {
        Name = "donnesLues",
        Modifiers = System.Activities.VariableModifiers.None
      };
      // Receives the text produced from the table; it is likewise found by its Name
      // "donneesAffichees".
      var donneesAffichees = new System.Activities.Variable<string>()
      {
        Name = "donneesAffichees",
        Modifiers = System.Activities.VariableModifiers.None
      };
      // This name is how expressions inside the handler could refer to the workbook.
      workbookArgument.Name = "ExcelWorkbookScope";
      workbookAction.Argument = workbookArgument;
      workbookAction.DisplayName = "ActivityAction`1";
      // The two variables belong to this inner sequence, so they live only while the workbook is
      // open. The steps must stay in this order: the read writes donnesLues, OutputDataTable then
      // reads it and writes donneesAffichees, and the message box runs last. AddHeaders set to
      // true makes the sheet's first row supply the column names.
      workbookAction.Handler = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
      {
      	Variables = { donneesLues, donneesAffichees },
      	Activities = 
      	{
      		(System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelReadRange()
      		{
      			Range = new System.Activities.InArgument<string>()
      			{
      				Expression = new System.Activities.Expressions.Literal<string>()
      				{
      					Value = "",
      					Result = null,
      					DisplayName = "Literal<String>"
      				},
      				EvaluationOrder = -1
      			},
      			DataTable = new System.Activities.OutArgument<System.Data.DataTable>()
      			{
      				Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>()
      				{
      					ExpressionText = "donnesLues",
      					Result = null,
      					DisplayName = "VisualBasicReference<DataTable>"
      				},
      				EvaluationOrder = -1
      			},
      			AddHeaders = true,
      			UseFilter = false,
      			PreserveFormat = false,
      			SheetName = new System.Activities.InArgument<string>()
      			{
      				Expression = new System.Activities.Expressions.Literal<string>()
      				{
      					Value = "SPORTIFS",
      					Result = null,
      					DisplayName = "Literal<String>"
      				},
      				EvaluationOrder = -1
      			},
      			DisplayName = "Lecture des données (ExcelReadRange)"
      		}, "ExcelReadRange_2"),
      		(System.Activities.Activity)this.Init(new UiPath.Core.Activities.OutputDataTable()
      		{
      			Text = new System.Activities.OutArgument<string>()
      			{
      				Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>()
      				{
      					ExpressionText = "donneesAffichees",
      					Result = null,
      					DisplayName = "VisualBasicReference<String>"
      				},
      				EvaluationOrder = -1
      			},
      			DataTable = new System.Activities.InArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("donnesLues")),
      			DisplayName = "Extraction des données (OutputDataTable)"
      		}, "OutputDataTable_2"),
      		(System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox()
      		{
      			Text = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv15"))),
      			AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>()
      			{
      				Expression = new System.Activities.Expressions.Literal<System.TimeSpan>()
      				{
      					Value = System.TimeSpan.Parse("00:00:00", System.Globalization.CultureInfo.InvariantCulture),
      					Result = null,
      					DisplayName = "Literal<TimeSpan>"
      				},
      				EvaluationOrder = -1
      			},
      			Buttons = null,
      			Caption = null,
      			TopMost = null,
      			ChosenButton = null,
      			DisplayName = "Affichage des sportifs (MessageBox)"
      		}, "MessageBox_4")
      	},
      	DisplayName = "Lecture et extraction des données (Sequence)"
      }, "Sequence_3");
      // The scope opens Sportifs.xlsm by a relative path, creating it when CreateNewFile allows,
      // shows Excel, enables all macros and saves changes through AutoSave. Its display name and
      // the outer sequence's come from the resource manager by key, so they follow the current UI
      // culture.
      return (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
      {
      	Activities = 
      	{
      		(System.Activities.Activity)this.Init(new UiPath.Excel.Activities.ExcelApplicationScope()
      		{
      			Body = workbookAction,
      			Password = null,
      			EditPassword = null,
      			WorkbookPath = new System.Activities.InArgument<string>()
      			{
      				Expression = new System.Activities.Expressions.Literal<string>()
      				{
      					Value = "Sportifs.xlsm",
      					Result = null,
      					DisplayName = "Literal<String>"
      				},
      				EvaluationOrder = -1
      			},
      			Visible = true,
      			CreateNewFile = true,
      			AutoSave = true,
      			ReadOnly = false,
      			StartAsProcess = false,
      			MacroSetting = UiPath.Excel.MacroSetting.EnableAll,
      			InstanceCachePeriod = new System.Activities.InArgument<int>()
      			{
      				Expression = new System.Activities.Expressions.Literal<int>()
      				{
      					Value = 3000,
      					Result = null,
      					DisplayName = "Literal<Int32>"
      				},
      				EvaluationOrder = -1
      			},
      			SensitivityOperation = UiPath.Excel.ExcelLabelOperation.None,
      			SensitivityLabel = null,
      			ExistingWorkbook = null,
      			Workbook = null,
      			DisplayName = _rm.GetString("rv21")
      		}, "ExcelApplicationScope_1")
      	},
      	DisplayName = _rm.GetString("rv22")
      }, "Sequence_2");
    }
    
    /// <summary>
    ///   Dictionary to cache constructor bits. This is used to share references with initialization
    /// </summary>
    internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
    
    /// <summary>
    /// Records a node built in the constructor; those entries reach every later build through the
    /// copy made in GetImplementation.
    /// </summary>
    object InitFromConstructor(object node, string idRef)
    {
      // Dictionary.Add throws ArgumentException if the same node is recorded twice.
      this.ConstructorIdRefDictionary.Add(node, idRef);
      return node;
    }
    
    /// <summary>
    ///   Dictionary that maps node with the corresponding ID reference 
    /// </summary>
    internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
    
    /// <summary>
    /// Records the node with its ID reference and returns it unchanged, so calls can wrap object
    /// initializers inline and be cast back to their own type.
    /// </summary>
    object Init(object node, string idRef)
    {
      // Add throws if the node is already present, so each node may pass through Init only once
      // per build.
      this.IdRefDictionary.Add(node, idRef);
      return node;
    }
    #endregion
  }
}
