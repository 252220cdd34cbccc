/*
 * Builds a workflow that fetches a response over HTTP and shows it in a message box. The endpoint
 * URL is read from an embedded resource, the request is a GET with a 6000 ms timeout, and the
 * response text is stored in a string variable that the message box then reads. The constructor
 * registers the namespaces and assemblies that the Visual Basic expression texts resolve against,
 * and hands the runtime a factory that builds the activity tree. While building the tree, each
 * node is tagged with an id string through a dictionary that is created fresh for every build.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.Net.Mail;
using System.Windows.Markup;
using System.Xml;
using System.ComponentModel;
using System.Resources;
using UiPath.Core;
using UiPath.Core.Activities;
using GlobalVariablesNamespace;
using GlobalConstantsNamespace;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.Activities;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.FileIO;

namespace ObriTra
{
    [BrowsableAttribute(true)]
    [CategoryAttribute("ObriTra")]
    public class Main : Activity
    {
        /// <summary>
        /// Looks up resources embedded under this class's type. The request URL comes from here, so
        /// changing the endpoint means editing the resource entry, not this code.
        /// </summary>
        ResourceManager _rm = new ResourceManager(typeof(Main));

        public Main()
        {
            // Seed map of nodes to id strings. Every tree build copies it, so it must exist before
            // the implementation is first built.
            ConstructorIdRefDictionary = new Dictionary<object, string>();
            // The Visual Basic expression texts used below, such as the variable reference and the
            // message concatenation, have their identifiers resolved against these namespace
            // imports.
            TextExpression.SetNamespacesForImplementation(this, new List<string> { "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "Newtonsoft.Json.Linq", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "GlobalVariablesNamespace", "GlobalConstantsNamespace" });
            // Assemblies that expression types are loaded from. An expression that uses a type
            // from an assembly not listed here cannot resolve it.
            TextExpression.SetReferencesForImplementation(this, new List<AssemblyReference> { new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("mscorlib") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("Newtonsoft.Json") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Activities") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Collections") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Composition") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Core") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Data") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Linq") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Xml") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Web.Activities") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") }, new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") } });
            // Implementation is a factory, not a built tree. The runtime calls it to obtain the
            // child activities, and each call builds new node objects.
            this.Implementation = GetImplementation;
            // Registers a Main_Expressions instance as the source of compiled expressions for the
            // implementation tree, in place of interpreting the expression texts at run time.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_et2rwqsit0.Main_Expressions(this));
        }

        private Activity GetImplementation()
        {
            // A fresh copy per build is needed because Init uses Dictionary.Add. Reusing one map
            // across builds would keep stale nodes, and adding the same node twice would throw.
            this.IdRefDictionary = new Dictionary<object, string>(ConstructorIdRefDictionary);
            
            // Holds the response body from the HTTP call. It is declared on the sequence, so both
            // child activities can read and write it.
            Variable<string> listeVoituresVariable = new Variable<string>
            {
                Name = "listeVoitures", 
                Modifiers = VariableModifiers.None
            };
            
            // The sequence runs its children in order. The request must come first, because the
            // message box reads the variable that the request fills; reversed, the box would show
            // an unset variable.
            return (Sequence)Init(new Sequence
            {
                Variables = 
                {
                    listeVoituresVariable
                }, 
                Activities = 
                {
                    (global::UiPath.Web.Activities.HttpClient)Init(new global::UiPath.Web.Activities.HttpClient
                    {
                        // The endpoint is a literal whose value is fixed when the tree is built,
                        // not re-read on each run.
                        EndPoint = new InArgument<string>
                        {
                            Expression = (Activity<string>)new Literal<string>
                            {
                                // ResourceManager.GetString returns null when the key is missing,
                                // which would leave the endpoint empty.
                                Value = _rm.GetString("rv2"), 
                                Result = null, 
                                DisplayName = "Literal<String>"
                            }, 
                            EvaluationOrder = -1
                        }, 
                        Method = global::UiPath.Web.Method.GET, 
                        AcceptFormat = global::UiPath.Web.AcceptHeaderType.XML, 
                        BodyFormat = "application/xml", 
                        Body = null, 
                        Headers = new System.Collections.Generic.Dictionary<string, InArgument<string>>(), 
                        Cookies = new System.Collections.Generic.Dictionary<string, InArgument<string>>(), 
                        Parameters = new System.Collections.Generic.Dictionary<string, InArgument<string>>(), 
                        UrlSegments = new System.Collections.Generic.Dictionary<string, InArgument<string>>(), 
                        Attachments = new System.Collections.Generic.Dictionary<string, InArgument<string>>(), 
                        FileAttachments = null, 
                        ResourcePath = null, 
                        Username = null, 
                        Password = null, 
                        SecurePassword = null, 
                        ConsumerKey = null, 
                        ConsumerSecret = null, 
                        OAuth1Token = null, 
                        OAuth1TokenSecret = null, 
                        OAuth2Token = null, 
                        TimeoutMS = new InArgument<int>
                        {
                            Expression = (Activity<int>)new Literal<int>
                            {
                                // Timeout in milliseconds: 6000 ms is 6 seconds.
                                Value = 6000, 
                                Result = null, 
                                DisplayName = "Literal<Int32>"
                            }, 
                            EvaluationOrder = -1
                        }, 
                        EnableSSLVerification = new InArgument<bool>
                        {
                            Expression = (Activity<bool>)new Literal<bool>
                            {
                                // Server certificate checking is on, so a TLS endpoint must
                                // present a certificate that passes verification.
                                Value = true, 
                                Result = null, 
                                DisplayName = "Literal<Boolean>"
                            }, 
                            EvaluationOrder = -1
                        }, 
                        ClientCertificate = new InArgument<string>((Activity<string>)new VisualBasicValue<string>
                        {
                            // Visual Basic Nothing evaluates to a null string, so no client
                            // certificate is supplied.
                            ExpressionText = "Nothing"
                        }), 
                        ClientCertificatePassword = new InArgument<string>((Activity<string>)new VisualBasicValue<string>
                        {
                            // Also null, matching the absent client certificate.
                            ExpressionText = "Nothing"
                        }), 
                        SecureClientCertificatePassword = null, 
                        ContinueOnError = null, 
                        Result = new OutArgument<string>
                        {
                            Expression = (Activity<Location<string>>)new VisualBasicReference<string>
                            {
                                // Writes the request result into the sequence variable by name.
                                // The text must match the variable's Name exactly, or the
                                // reference will not resolve.
                                ExpressionText = "listeVoitures", 
                                Result = null, 
                                DisplayName = "VisualBasicReference<String>"
                            }, 
                            EvaluationOrder = -1
                        }, 
                        StatusCode = null, 
                        ResponseHeaders = null, 
                        ResponseAttachment = null, 
                        AuthenticationType = global::UiPath.Web.Activities.HttpClient.AuthType.None, 
                        DisplayName = "Requête http"
                    }, "HttpClient_1"),
                    (global::UiPath.Core.Activities.MessageBox)Init(new global::UiPath.Core.Activities.MessageBox
                    {
                        // Object-typed text, so the box displays whatever the concatenation below
                        // yields.
                        Text = new InArgument<object>((Activity<object>)new VisualBasicValue<object>
                        {
                            // Visual Basic + with a string operand concatenates. If listeVoitures
                            // is Nothing, it counts as an empty string and only the prefix
                            // appears.
                            ExpressionText = "\"Liste des voitures : \" + listeVoitures"
                        }), 
                        AutoCloseAfter = new InArgument<global::System.TimeSpan>
                        {
                            // Built once at tree construction, as with the other literals.
                            Expression = (Activity<global::System.TimeSpan>)new Literal<global::System.TimeSpan>
                            {
                                // Converts the text through the invariant TimeSpan converter:
                                // "00:00:00" gives a zero duration, TimeSpan.Zero.
                                Value = (global::System.TimeSpan)global::System.ComponentModel.TypeDescriptor.GetConverter(typeof(global::System.TimeSpan)).ConvertFromInvariantString("00:00:00")
, 
                                Result = null, 
                                DisplayName = "Literal<TimeSpan>"
                            }, 
                            EvaluationOrder = -1
                        }, 
                        Buttons = new InArgument<global::UiPath.Core.Activities.ButtonOptions>
                        {
                            // Literal of the button set offered by the box.
                            Expression = (Activity<global::UiPath.Core.Activities.ButtonOptions>)new Literal<global::UiPath.Core.Activities.ButtonOptions>
                            {
                                // Only an OK button is offered. ChosenButton is left null, so the
                                // click is not recorded.
                                Value = global::UiPath.Core.Activities.ButtonOptions.Ok, 
                                Result = null, 
                                DisplayName = "Literal<ButtonOptions>"
                            }, 
                            EvaluationOrder = -1
                        }, 
                        Caption = null, 
                        TopMost = new InArgument<bool>
                        {
                            Expression = (Activity<bool>)new Literal<bool>
                            {
                                // Asks for the box to stay above other windows.
                                Value = true, 
                                Result = null, 
                                DisplayName = "Literal<Boolean>"
                            }, 
                            EvaluationOrder = -1
                        }, 
                        ChosenButton = null, 
                        DisplayName = "Affichage de la réponse du serveur"
                    }, "MessageBox_1")
                }, 
                DisplayName = "Accès au SGBD MySQL distant"
            }
, "Sequence_3");
        }




        #region Initialization

        /// <summary>
        /// Filled only through InitFromConstructor, and read as the starting point of each tree
        /// build.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary
        {
            get; set;
        }
        /// <summary>
        /// Returns the same node, so a construction expression can be wrapped and registered
        /// inline. Registering a node already present throws ArgumentException.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Each node object is a key, so the id string identifies it.
            ConstructorIdRefDictionary.Add(node, idRef);

            return node;
        }internal Dictionary<object, string> IdRefDictionary
		{
			get; set;
		}
		/// <summary>
		/// Tags a node with its id while the tree is built, for example the request with
		/// "HttpClient_1". It returns the node so it can wrap an initializer inline, and the caller
		/// casts the result back to the node's type.
		/// </summary>
		private object Init(object node, string idRef)
		{
			// IdRefDictionary must be assigned before this runs, or this line throws
			// NullReferenceException. GetImplementation assigns it as its first step for that
			// reason.
			IdRefDictionary.Add(node, idRef);

			return node;
		}
        #endregion
    }
}
