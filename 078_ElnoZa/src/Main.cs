/*
 * Builds a workflow activity that reads every row of the "personnes" table through SqlClient,
 * shows a message box, and turns each row into an HTML table row. It then writes the page to
 * "personnes.html", uploads that file over FTP with explicit FTPS, and opens the page in Chrome.
 * The constructor only sets up the expression environment and registers GetImplementation as the
 * Implementation factory, so the activity tree is built when the workflow runtime asks for it.
 * Four Sequence variables carry state between steps: dataTablePersonnes holds the query result,
 * numeroEnregistrement counts rows for the row-shading choice, documentHTML accumulates the page
 * text, and motDePasseFTP holds the FTP password. The steps run strictly in order, and each one
 * depends on a variable filled by an earlier step. Init records every node with a string id in
 * IdRefDictionary while the tree is built.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Activities;
using System.Activities.Statements;
using System.Activities.Expressions;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Data;
using System.Net.Mail;
using System.Windows.Markup;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Media;
using System.Xml;
using System.Xml.Serialization;
using UiPath.Core;
using UiPath.Core.Activities.Storage;
using UiPath.FTP;
using UiPath.FTP.Activities;
using UiPath.UiAutomation.Activities;
using UiPath.UiAutomation.Activities.Api;
using UiPath.UiAutomation.Core;
using UiPath.UiAutomation.Core.Enums;
using UiPath.UiAutomation.Core.Models;
using UiPath.UIAutomationNext.API.Contracts;
using UiPath.UIAutomationNext.API.Models;
using UiPath.UIAutomationNext.Enums;
using GlobalConstantsNamespace = global::Constants;
using GlobalVariablesNamespace = global::Variables;
using System.Activities.Persistence;
using System.Collections;
using System.ComponentModel;
using System.Data.SqlClient;
using UiPath.Database;
using UiPath.Database.Activities;

namespace ElnoZa
{
	/// <summary>
	/// Marks the activity as browsable and files it under the "ElnoZa" category for designers that
	/// read System.ComponentModel attributes; neither attribute changes how the workflow runs.
	/// </summary>
	[System.ComponentModel.BrowsableAttribute(true)]
	[System.ComponentModel.CategoryAttribute("ElnoZa")]
	public class Main : System.Activities.Activity
	{
		/// <summary>
		/// Looks up string resources named "ElnoZa.Main" in this assembly. The rv-keys read from it
		/// supply the connection string, the VB expression texts, the password blob, the browser
		/// URL and one display name, so those values cannot be seen here and must be changed in the
		/// resources. GetString returns null for a key that is not in the resource set.
		/// </summary>
		System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("ElnoZa.Main", typeof(Main).Assembly);
		/// <summary>
		/// Only prepares the activity; no child activity exists until the runtime calls the
		/// Implementation delegate set below.
		/// </summary>
		public Main()
		{
			// Must be created before anything calls InitFromConstructor, because that method adds
			// to this dictionary without a null check. GetImplementation later copies its contents
			// into IdRefDictionary.
			ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
			// Namespaces imported for the VisualBasicValue and VisualBasicReference texts in the
			// tree. An expression that uses a name outside these imports, such as VbCrLf from
			// Microsoft.VisualBasic, would fail to resolve, so this list must grow when new
			// expressions need other namespaces.
			System.Activities.Expressions.TextExpression.SetNamespacesForImplementation((System.Activities.Activity)this, new System.Collections.Generic.List<System.String>{"GlobalConstantsNamespace", "GlobalVariablesNamespace", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "System.Xml.Serialization", "UiPath.Core", "UiPath.Core.Activities", "UiPath.Database", "System.Linq.Expressions", "System.Runtime.Serialization", "System.ComponentModel", "System.Numerics"});
			// Assemblies that the VB text expressions may reference, paired with the namespace
			// list above. A type used in an expression whose assembly is missing here cannot be
			// resolved.
			System.Activities.Expressions.TextExpression.SetReferencesForImplementation((System.Activities.Activity)this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>{new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("mscorlib")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("PresentationCore")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Activities")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Collections")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Core")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Data")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Drawing")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Linq")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Xaml")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Xml")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.CV")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.Database")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.Database.Activities")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.FTP")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.FTP.Activities")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Core")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Console")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Memory")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Data.SqlClient")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.CodeDom")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")}, new System.Activities.Expressions.AssemblyReference{AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics")}});
			// Implementation is a factory delegate, so GetImplementation runs whenever the runtime
			// needs the body, not here in the constructor; each call builds a fresh tree of new
			// activity objects.
			this.Implementation = () => GetImplementation();
			// Registers the Main_Expressions object from Namespace_345b as the compiled-expression
			// root for this implementation. The text expressions are then evaluated through that
			// object instead of being compiled at run time, so its contents must match the
			// expression strings used in the tree.
			System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation((System.Activities.Activity)this, new Namespace_345b.Main_Expressions(this));
		}
		/// <summary>
		/// Returns the root Sequence: query, count message, counter reset, HTML header, per-row
		/// loop, HTML footer, file write, then the FTP-and-browser sequence. The order carries the
		/// data dependencies: the loop reads the table filled by the query, and the upload reads
		/// the file written just before it.
		/// </summary>
		System.Activities.Activity GetImplementation()
		{
			// Starts each build from a copy of the constructor-time map, so ids recorded by Init
			// in an earlier build do not pile up across calls. Init uses Add, which throws on a
			// duplicate key, so a shared dictionary would also keep old entries alive.
			IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
			// The four variables are declared on the root Sequence, so every nested activity,
			// including the ForEach body, reads and writes the same instances for one run of the
			// workflow.
			return (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
			{
				Variables = 
				{
					new System.Activities.Variable<System.Data.DataTable>("dataTablePersonnes"),
					new System.Activities.Variable<System.Int32>("numeroEnregistrement"),
					new System.Activities.Variable<System.String>("documentHTML"),
					new System.Activities.Variable<System.String>("motDePasseFTP")
				},
				Activities = 
				{
					(global::UiPath.Database.Activities.ExecuteQuery)this.Init(new global::UiPath.Database.Activities.ExecuteQuery
					{
						// Runs the fixed text command "select * from personnes" through the
						// SqlClient provider with no parameters and stores the whole result in
						// dataTablePersonnes. The connection string comes from resource key rv10.
						// All rows are loaded into memory before the loop starts.
						ProviderName = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new System.Activities.Expressions.Literal<System.String>()
						{
							Value = "System.Data.SqlClient",
							DisplayName = "Literal<String>"
						})),
						ConnectionString = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new System.Activities.Expressions.Literal<System.String>()
						{
							Value = _rm.GetString("rv10"),
							DisplayName = "Literal<String>"
						})),
						ConnectionSecureString = null,
						ExistingDbConnection = null,
						CommandType = System.Data.CommandType.Text,
						Sql = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new System.Activities.Expressions.Literal<System.String>()
						{
							Value = @"select * from personnes",
							DisplayName = "Literal<String>"
						})),
						ContinueOnError = null,
						TimeoutMS = null,
						Parameters = new System.Collections.Generic.Dictionary<System.String, Argument>(),
						DataTable = new System.Activities.OutArgument<System.Data.DataTable>((System.Activities.Activity<System.Activities.Location<System.Data.DataTable>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>("dataTablePersonnes")
						{
							Result = null,
							DisplayName = "VisualBasicReference<DataTable>"
						})),
						DisplayName = "Connexion à la BDD et exécution requête SQL"
					}, "ExecuteQuery_1"),

					(global::UiPath.Core.Activities.MessageBox)this.Init(new global::UiPath.Core.Activities.MessageBox
					{
						// The message text is a VB expression read from resource rv14 and
						// evaluated at run time, so it can refer to the workflow variables.
						// AutoCloseAfter is the string "00:00:00" parsed by the TimeSpan type
						// converter, which gives TimeSpan.Zero.
						Text = new System.Activities.InArgument<System.Object>((System.Activities.Activity<System.Object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv14")))),
						AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>((System.Activities.Activity<System.TimeSpan>)(new System.Activities.Expressions.Literal<System.TimeSpan>()
						{
							Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"),
							Result = null,
							DisplayName = "Literal<TimeSpan>"
						})),
						Buttons = null,
						Caption = null,
						TopMost = null,
						ChosenButton = null,
						DisplayName = "Affichage du nombre de personnes"
					}, "MessageBox_1"),

					(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
					{
						To = new System.Activities.OutArgument<System.Int32>((System.Activities.Activity<System.Activities.Location<System.Int32>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>("numeroEnregistrement")
						{
							Result = null,
							DisplayName = "VisualBasicReference<Int32>"
						})),
						Value = new System.Activities.InArgument<System.Int32>((System.Activities.Activity<System.Int32>)(new System.Activities.Expressions.Literal<System.Int32>()
						{
							Value = 0,
							DisplayName = "Literal<Int32>"
						})),
						DisplayName = "Initialisation de numeroEnregistrement"
					}, "Assign_1"),

					(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
					{
						To = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("documentHTML")
						{
							Result = null,
							DisplayName = "VisualBasicReference<String>"
						})),
						Value = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv21")))),
						DisplayName = "Initialisation de documentHTML (en-tête)"
					}, "Assign_3"),

					(global::UiPath.Core.Activities.ForEach<System.Object>)this.Init(new global::UiPath.Core.Activities.ForEach<System.Object>
					{
						// One iteration per DataRow of dataTablePersonnes.Rows, passed in as the
						// Object argument "enregistrement". Each iteration shows a message,
						// appends a row-start tag chosen by parity, appends the four field cells
						// and "</TR>" plus CR-LF, and then increments numeroEnregistrement.
						// Because the increment comes last, the first row is tested with 0: 0 Mod
						// 2 = 1 is false, so the Else branch (rv33, shown as Gainsboro) applies.
						// The second row sees 1 and takes the Then branch (rv30, shown as
						// LightGrey). An empty table skips the body, leaving only the header and
						// footer in documentHTML.
						Body = new System.Activities.ActivityAction<System.Object>
						{
							Argument = new System.Activities.DelegateInArgument<System.Object>("enregistrement"),
							Handler = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
							{
								Activities = 
								{
									(global::UiPath.Core.Activities.MessageBox)this.Init(new global::UiPath.Core.Activities.MessageBox
									{
										// Shown once per row before the row's HTML is built. Its
										// VB text from resource rv27 is evaluated in the loop's
										// scope, so it can read "enregistrement". Each iteration
										// waits on this box unless AutoCloseAfter closes it.
										Text = new System.Activities.InArgument<System.Object>((System.Activities.Activity<System.Object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(_rm.GetString("rv27")))),
										AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>((System.Activities.Activity<System.TimeSpan>)(new System.Activities.Expressions.Literal<System.TimeSpan>()
										{
											Value = (System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"),
											Result = null,
											DisplayName = "Literal<TimeSpan>"
										})),
										Buttons = null,
										Caption = null,
										TopMost = null,
										ChosenButton = null,
										DisplayName = "Affichage des valeurs des champs"
									}, "MessageBox_6"),

									(System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
									{
										Activities = 
										{
											(System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
											{
												Activities = 
												{
													(System.Activities.Statements.If)this.Init(new System.Activities.Statements.If
													{
														Condition = new System.Activities.InArgument<System.Boolean>((System.Activities.Activity<System.Boolean>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>("numeroEnregistrement Mod 2 = 1"))),
														Then = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
														{
															Activities = 
															{
																(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
																{
																	To = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("documentHTML")
																	{
																		Result = null,
																		DisplayName = "VisualBasicReference<String>"
																	})),
																	Value = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv30")))),
																	DisplayName = "Ajout de \"<TR BGCOLOR=\'LightGrey\'>\""
																}, "Assign_4")
															},
															DisplayName = "Ligne impaire"
														}, "Sequence_5"),
														Else = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
														{
															Activities = 
															{
																(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
																{
																	To = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("documentHTML")
																	{
																		Result = null,
																		DisplayName = "VisualBasicReference<String>"
																	})),
																	Value = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv33")))),
																	DisplayName = "Ajout de \"<TR BGCOLOR=\'Gainsboro\'>\""
																}, "Assign_11")
															},
															DisplayName = "Ligne paire"
														}, "Sequence_7"),
														DisplayName = "Test ligne impaire ou paire"
													}, "If_1")
												},
												DisplayName = "Ballise <TR BGCOLOR>"
											}, "Sequence_6"),

											(System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
											{
												Activities = 
												{
													(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
													{
														To = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("documentHTML")
														{
															Result = null,
															DisplayName = "VisualBasicReference<String>"
														})),
														Value = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv38")))),
														DisplayName = "Ajout  champ \'nom\'"
													}, "Assign_5"),

													(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
													{
														To = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("documentHTML")
														{
															Result = null,
															DisplayName = "VisualBasicReference<String>"
														})),
														Value = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv40")))),
														DisplayName = "Ajout  champ \'prenom\'"
													}, "Assign_6"),

													(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
													{
														To = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("documentHTML")
														{
															Result = null,
															DisplayName = "VisualBasicReference<String>"
														})),
														Value = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv42")))),
														DisplayName = "Ajout  champ \'age\'"
													}, "Assign_7"),

													(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
													{
														To = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("documentHTML")
														{
															Result = null,
															DisplayName = "VisualBasicReference<String>"
														})),
														Value = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv44")))),
														DisplayName = "Ajout  champ \'sexe\'"
													}, "Assign_8")
												},
												DisplayName = "Ajout des champs"
											}, "Sequence_11"),

											(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
											{
												To = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("documentHTML")
												{
													Result = null,
													DisplayName = "VisualBasicReference<String>"
												})),
												Value = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("documentHTML + \"</TR>\" + VbCrLf"))),
												DisplayName = "Ajout de \'</TR>\'"
											}, "Assign_9")
										},
										DisplayName = "Traitement HTML de la ligne en cours"
									}, "Sequence_4"),

									(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
									{
										To = new System.Activities.OutArgument<System.Int32>((System.Activities.Activity<System.Activities.Location<System.Int32>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>("numeroEnregistrement")
										{
											Result = null,
											DisplayName = "VisualBasicReference<Int32>"
										})),
										Value = new System.Activities.InArgument<System.Int32>((System.Activities.Activity<System.Int32>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>("numeroEnregistrement + 1"))),
										DisplayName = "Incrémentation de numeroEnregistrement"
									}, "Assign_2")
								},
								DisplayName = "Corps de la boucle ForEach"
							}, "Sequence_3"),
							DisplayName = "ActivityAction`1"
						},
						CurrentIndex = null,
						Values = new System.Activities.InArgument<System.Collections.IEnumerable>((System.Activities.Activity<System.Collections.IEnumerable>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Collections.IEnumerable>("dataTablePersonnes.Rows"))),
						DisplayName = "Boucle de traitement des enregistrements"
					}, "ForEach`1_1"),

					(System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
					{
						To = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("documentHTML")
						{
							Result = null,
							DisplayName = "VisualBasicReference<String>"
						})),
						Value = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>(_rm.GetString("rv55")))),
						DisplayName = "Finalisation de documentHTML"
					}, "Assign_10"),

					(global::UiPath.Core.Activities.WriteTextFile)this.Init(new global::UiPath.Core.Activities.WriteTextFile
					{
						// Writes the finished documentHTML to the relative file name
						// "personnes.html". This must come after the footer assignment so the file
						// holds the complete page. The same relative name is the upload's
						// LocalPath, so both values must change together.
						Text = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("documentHTML"))),
						FileName = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new System.Activities.Expressions.Literal<System.String>()
						{
							Value = "personnes.html",
							DisplayName = "Literal<String>"
						})),
						Encoding = null,
						ContinueOnError = null,
						DisplayName = "Génération du fichier HTML \'personnes.html\'"
					}, "WriteTextFile_1"),

					(System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
					{
						Activities = 
						{
							(global::UiPath.Core.Activities.GetPassword)this.Init(new global::UiPath.Core.Activities.GetPassword
							{
								// Turns the protected value from resource rv59 into plain text and
								// stores it in motDePasseFTP. It must run before WithFtpSession,
								// whose Password argument reads that variable; in the other order
								// the login would use an unset value.
								Result = new System.Activities.OutArgument<System.String>((System.Activities.Activity<System.Activities.Location<System.String>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("motDePasseFTP")
								{
									Result = null,
									DisplayName = "VisualBasicReference<String>"
								})),
								ProtectedPassword = _rm.GetString("rv59"),
								DisplayName = "Mot de passe du compte FTP"
							}, "GetPassword_1"),

							(global::UiPath.FTP.Activities.WithFtpSession)this.Init(new global::UiPath.FTP.Activities.WithFtpSession
							{
								// Opens an FTP session on port 21 with a fixed host and user name,
								// explicit FTPS, SFTP off and anonymous login off. The password
								// comes from the preceding GetPassword step. ContinueOnError is
								// false, so a connection or login failure faults the workflow and
								// the browser step does not run.
								Host = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new System.Activities.Expressions.Literal<System.String>()
								{
									Value = "ftpperso.free.fr",
									DisplayName = "Literal<String>"
								})),
								Port = new System.Activities.InArgument<System.Int32>((System.Activities.Activity<System.Int32>)(new System.Activities.Expressions.Literal<System.Int32>()
								{
									Value = 21,
									DisplayName = "Literal<Int32>"
								})),
								Username = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new System.Activities.Expressions.Literal<System.String>()
								{
									Value = "utilisateur.exemple",
									DisplayName = "Literal<String>"
								})),
								Password = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("motDePasseFTP"))),
								UseAnonymousLogin = false,
								FtpsMode = global::UiPath.FTP.FtpsMode.Explicit,
								SslProtocols = UiPath.FTP.FtpSslProtocols.Default,
								UseSftp = false,
								ClientCertificatePath = null,
								ClientCertificatePassword = null,
								AcceptAllCertificates = false,
								ContinueOnError = new System.Activities.InArgument<System.Boolean>((System.Activities.Activity<System.Boolean>)(new System.Activities.Expressions.Literal<System.Boolean>()
								{
									Value = false,
									DisplayName = "Literal<Boolean>"
								})),
								DisplayName = "Upload FTP",
								Body = new System.Activities.ActivityAction<UiPath.FTP.IFtpSession>
								{
									Argument = new System.Activities.DelegateInArgument<UiPath.FTP.IFtpSession>("FtpSession"),
									Handler = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
									{
										Activities = 
										{
											(global::UiPath.FTP.Activities.UploadFiles)this.Init(new global::UiPath.FTP.Activities.UploadFiles
											{
												// Sends the local "personnes.html" written earlier
												// to the remote path "/uipath/personnes.html".
												// Create is true and Overwrite is true, so a missing
												// target is created and an existing copy is replaced
												// on every run. Recursive is off because a single
												// file is sent.
												LocalPath = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new System.Activities.Expressions.Literal<System.String>()
												{
													Value = "personnes.html",
													DisplayName = "Literal<String>"
												})),
												RemotePath = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new System.Activities.Expressions.Literal<System.String>()
												{
													Value = "/uipath/personnes.html",
													DisplayName = "Literal<String>"
												})),
												Recursive = false,
												Create = true,
												Overwrite = true,
												ContinueOnError = new System.Activities.InArgument<System.Boolean>((System.Activities.Activity<System.Boolean>)(new System.Activities.Expressions.Literal<System.Boolean>()
												{
													Value = false,
													DisplayName = "Literal<Boolean>"
												})),
												DisplayName = "Transfert"
											}, "UploadFiles_1")
										},
										DisplayName = "Traitement FTP"
									}, "Sequence_9"),
									DisplayName = "ActivityAction`1"
								}
							}, "WithFtpSession_1"),

							(global::UiPath.Core.Activities.OpenBrowser)this.Init(new global::UiPath.Core.Activities.OpenBrowser
							{
								// Opens Chrome at the URL from resource rv71 as the last step,
								// after the upload has finished. The body action only declares the
								// "ContextTarget" argument and has no handler, so nothing runs
								// inside the browser scope.
								Url = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new System.Activities.Expressions.Literal<System.String>()
								{
									Value = _rm.GetString("rv71"),
									DisplayName = "Literal<String>"
								})),
								Private = null,
								NewSession = null,
								Hidden = null,
								BrowserType = new System.Activities.InArgument<UiPath.Core.BrowserType>((System.Activities.Activity<UiPath.Core.BrowserType>)(new System.Activities.Expressions.Literal<UiPath.Core.BrowserType>()
								{
									Value = UiPath.Core.BrowserType.Chrome,
									DisplayName = "Literal<BrowserType>"
								})),
								CommunicationMethod = null,
								UserDataFolderMode = null,
								UserDataFolderPath = null,
								AutomaticallyDownloadWebDriver = null,
								UiBrowser = null,
								Reference = null,
								ContentHash = null,
								Body = new System.Activities.ActivityAction<System.Object>
								{
									Argument = new System.Activities.DelegateInArgument<System.Object>("ContextTarget"),
									DisplayName = "ActivityAction`1"
								},
								InformativeScreenshot = null,
								ContinueOnError = null,
								DisplayName = "Affichage de la page sous navigateur"
							}, "OpenBrowser_1")
						},
						DisplayName = _rm.GetString("rv77")
					}, "Sequence_8")
				},
				DisplayName = "Listage des enregistrements et export HTML"
			}, "Sequence_1");
		}
		/// <summary>
		/// Holds node-to-id entries registered while the constructor runs; it serves as the
		/// starting point that GetImplementation copies for every build.
		/// </summary>
		internal System.Collections.Generic.Dictionary<object, System.String> ConstructorIdRefDictionary
		{
			get;
			set;
		}
		/// <summary>
		/// Registers a node with its id in the constructor-time map and returns the same node, so
		/// it can wrap an object initializer inline. Registering the same node twice throws from
		/// Dictionary.Add.
		/// </summary>
		object InitFromConstructor(object node, System.String idRef)
		{
			ConstructorIdRefDictionary.Add(node, idRef);
			return node;
		}
		/// <summary>
		/// Maps each activity node of the most recent build to its id string, such as
		/// "ExecuteQuery_1". It is replaced, not cleared, at the start of every GetImplementation
		/// call.
		/// </summary>
		internal System.Collections.Generic.Dictionary<object, System.String> IdRefDictionary
		{
			get;
			set;
		}
		/// <summary>
		/// Records the node under its id and hands the node back unchanged, which lets each
		/// activity be registered inside the nested initializer; the caller casts the returned
		/// object back to the activity type. A second Add for the same node throws
		/// ArgumentException, so every node in one build must be passed here at most once.
		/// </summary>
		object Init(object node, System.String idRef)
		{
			IdRefDictionary.Add(node, idRef);
			return node;
		}
	}
}
