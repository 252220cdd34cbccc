/*
 * Defines a workflow activity that loads rows from a semicolon-delimited CSV file and runs one SQL
 * statement per row against an ODBC data source. The constructor registers the namespaces and
 * assembly references that the Visual Basic expressions need, points Implementation at
 * GetImplementation and attaches Main_Expressions as the compiled expression root. When the
 * runtime asks for the body, GetImplementation seeds IdRefDictionary from
 * ConstructorIdRefDictionary and builds a fresh activity tree, registering each node through Init.
 * The constructor must therefore run before GetImplementation, and Init only works once
 * GetImplementation has created IdRefDictionary.
 */
namespace GalmeZa;

/// <summary>
/// Browsable(true) keeps the activity visible to designers that honour the attribute, and Category
/// groups it under the GalmeZa heading in property grids.
/// </summary>
[System.ComponentModel.BrowsableAttribute(true)]
[System.ComponentModel.CategoryAttribute("GalmeZa")]
public class Main : System.Activities.Activity
{
  /// <summary>
  /// Looks up strings by key in the GalmeZa.Main resources embedded in this class's assembly; the
  /// sequence display name and the text of several Visual Basic expressions come from here, and
  /// GetString yields null for a key it cannot find.
  /// </summary>
  private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("GalmeZa.Main", typeof(Main).Assembly);
  
  /// <summary>
  /// Runs once per instance and only prepares metadata; no activity tree is built here.
  /// </summary>
  public Main()
  {
      // Created first because GetImplementation copies it into IdRefDictionary, and copying from a
      // null source would throw.
      this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
      // Imports for the Visual Basic expression text, so short type names used in expressions,
      // such as DataTable, resolve against these namespaces.
      System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>() {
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
              "System.Xml.Serialization",
              "UiPath.Core",
              "UiPath.Core.Activities",
              "UiPath.Database"});
      // Assemblies searched when expression text is resolved; a type used in an expression must
      // come from one of these.
      System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>() {
              new System.Activities.Expressions.AssemblyReference() {
                  // Each reference gives only a simple assembly name, with no version or public
                  // key token, so the name alone identifies the assembly.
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
                  AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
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
                  AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("UiPath.Database")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("UiPath.Database.Activities")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
              new System.Activities.Expressions.AssemblyReference() {
                  AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}});
      // Implementation holds a delegate, not a tree; the runtime calls GetImplementation when it
      // needs the body, and each call builds new activity objects.
      this.Implementation = this.GetImplementation;
      // Attaches Main_Expressions, built around this instance, as the object that supplies
      // compiled forms of the tree's Visual Basic expressions.
      System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new GalmeZa.Main_Expressions(this));
  }
  
  /// <summary>
  /// Returns the root Sequence of the workflow body, rebuilt on every call.
  /// </summary>
  private System.Activities.Activity GetImplementation()
  {
      // Copying leaves ConstructorIdRefDictionary untouched, so each build starts from the
      // constructor's entries only and the nodes of an earlier build are not carried into the new
      // map.
      this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
      // Steps run in order: read personnes_en_plus.csv with a semicolon delimiter and the first
      // line as column names into dataTableCSV; run select * from personnes over System.Data.Odbc
      // into dataTablePersonnes; show a message; for each CSV row, bound as ligne, show a message,
      // assign statement text from a resource expression to requeteSQL and execute it; then show a
      // closing message. The loop's ExecuteQuery also writes into dataTablePersonnes, so after the
      // loop that variable holds the last statement's result rather than the initial select.
      return (System.Activities.Activity)this.Init(new System.Activities.Statements.Sequence() {
          DisplayName = _rm.GetString("rv30"), Variables = {
              new System.Activities.Variable<System.Data.DataTable>() {
                  // The three variables are declared on the outer Sequence so the CSV read, both
                  // queries, the loop body and the message expressions all share the same storage;
                  // the None modifier leaves them writable.
                  Name = "dataTablePersonnes", Modifiers = System.Activities.VariableModifiers.None},
              new System.Activities.Variable<System.Data.DataTable>() {
                  Name = "dataTableCSV", Modifiers = System.Activities.VariableModifiers.None},
              new System.Activities.Variable<string>() {
                  Name = "requeteSQL", Modifiers = System.Activities.VariableModifiers.None}}, Activities = {
              (System.Activities.Activity)this.Init(new UiPath.CSV.Activities.ReadCsvFile() {
                  FilePath = new System.Activities.Expressions.Literal<string>() {
                      Value = "personnes_en_plus.csv"}, DataTable = new System.Activities.OutArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>("dataTableCSV") {
                      DisplayName = "VisualBasicReference<DataTable>"}), Delimitator = UiPath.CSV.DelimitatorOptions.Semicolon, DelimitatorForViewModel = UiPath.CSV.Activities.DelimiterOptions.Semicolon, IncludeColumnNames = true, DisplayName = "Lecture fichier CSV 'personnes_en_plus.csv'"}, "ReadCsvFile_1"), 
              (System.Activities.Activity)this.Init(new UiPath.Database.Activities.ExecuteQuery() {
                  Sql = new System.Activities.Expressions.Literal<string>() {
                      Value = "select * from personnes"}, DataTable = new System.Activities.OutArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>("dataTablePersonnes") {
                      DisplayName = "VisualBasicReference<DataTable>"}), ProviderName = new System.Activities.Expressions.Literal<string>() {
                      Value = "System.Data.Odbc"}, ConnectionString = new System.Activities.Expressions.Literal<string>() {
                      Value = "Dsn=UIPATH_MYSQL;uid=root"}, CommandType = System.Data.CommandType.Text, Parameters = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>(), DisplayName = "Connexion à la BDD et exécution requête SQL"}, "ExecuteQuery_1"), 
              (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox() {
                  Text = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv14")), AutoCloseAfter = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                      Value = System.TimeSpan.Zero}, DisplayName = "Affichage du nombre de personnes avant import"}, "MessageBox_1"), 
              (System.Activities.Activity)this.Init(new UiPath.Core.Activities.ForEachRow() {
                  DataTable = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataTable>("dataTableCSV"), ColumnCount = 9, Body = new System.Activities.ActivityAction<System.Data.DataRow>() {
                      Argument = new System.Activities.DelegateInArgument<System.Data.DataRow>("ligne"), DisplayName = "ActivityAction`1", Handler = (System.Activities.Activity)this.Init(new System.Activities.Statements.Sequence() {
                          DisplayName = "Corps de la boucle ForEach", Activities = {
                              (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox() {
                                  Text = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv21")), AutoCloseAfter = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                                      Value = System.TimeSpan.Zero}, DisplayName = "Affichage de contrôle de l'enregistrement CSV lu"}, "MessageBox_7"), 
                              (System.Activities.Activity)this.Init(new System.Activities.Statements.Assign() {
                                  To = new System.Activities.OutArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("requeteSQL") {
                                      DisplayName = "VisualBasicReference<String>"}), 
                                  Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(_rm.GetString("rv24"))), DisplayName = "Requête SQL d'insertion dans MySQL"}, "Assign_6"), 
                              (System.Activities.Activity)this.Init(new UiPath.Database.Activities.ExecuteQuery() {
                                  DataTable = new System.Activities.OutArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>("dataTablePersonnes") {
                                      DisplayName = "VisualBasicReference<DataTable>"}), ProviderName = new System.Activities.Expressions.Literal<string>() {
                                      Value = "System.Data.Odbc"}, ConnectionString = new System.Activities.Expressions.Literal<string>() {
                                      Value = "Dsn=UIPATH_MYSQL;uid=root"}, CommandType = System.Data.CommandType.Text, Sql = new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("requeteSQL"), Parameters = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>(), DisplayName = "Connexion à la BDD et exécution requête SQL"}, "ExecuteQuery_2")}}, "Sequence_4")}, 
                  DisplayName = "Boucle de parcours des données CSV"}, "ForEachRow_1"), 
              (System.Activities.Activity)this.Init(new UiPath.Core.Activities.MessageBox() {
                  Text = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(_rm.GetString("rv28")), AutoCloseAfter = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                      Value = System.TimeSpan.Zero}, DisplayName = "Affichage d'un message de fin d'import CSV"}, "MessageBox_8")}}, "Sequence_1");
  }
  
  /// <summary>
  /// Node-to-id map filled during construction; GetImplementation copies it as the starting point
  /// of IdRefDictionary.
  /// </summary>
  internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
  
  /// <summary>
  /// Records node under idRef in ConstructorIdRefDictionary and hands the same object back, so it
  /// can wrap an object initializer inline; adding a node that is already present throws
  /// ArgumentException.
  /// </summary>
  private object InitFromConstructor(object node, string idRef)
  {
      this.ConstructorIdRefDictionary.Add(node, idRef);
      return node;
  }
  
  /// <summary>
  /// Node-to-id map for the tree currently being built; it is null until the first
  /// GetImplementation call and replaced by a new dictionary on each later one.
  /// </summary>
  internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
  
  /// <summary>
  /// Registers node with its id string and returns it unchanged, which lets every activity in
  /// GetImplementation be built and recorded in one expression; the cast at each call site restores
  /// the Activity type.
  /// </summary>
  private object Init(object node, string idRef)
  {
      // Dictionary.Add throws ArgumentException when the same node is registered twice, for
      // example if one activity object were placed in two spots of the tree, so each Init call
      // must receive a distinct node.
      this.IdRefDictionary.Add(node, idRef);
      return node;
  }
}
