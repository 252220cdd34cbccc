/*
 * Asks the user for a month number and shows the matching French month name in a message box,
 * built as a workflow activity from System.Activities and UiPath dialog activities. The
 * constructor records the namespaces, assembly references and compiled-expression root that the
 * activity's Visual Basic expressions need, then points Implementation at GetImplementation. Each
 * time Implementation is invoked, GetImplementation starts a fresh IdRefDictionary from
 * ConstructorIdRefDictionary and builds a new Sequence: an InputDialog writes an Int32 into the
 * variable mois, then a Switch on mois shows one of twelve month names or "Mois inconnu". Every
 * node passes through Init, so IdRefDictionary must be assigned before the first Init call.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Net.Mail;
using System.Windows.Markup;
using System.Xml;
using System.Xml.Linq;
using QuadaRa;
using Microsoft.VisualBasic.Activities;
using System.Activities.Statements;
using System.Collections.Immutable;
using System.IO.Compression;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Xml.XPath;
using UiPath.Core;
using UiPath.Core.Activities.Storage;
using UiPath.OrchestratorJobs.Contracts;
using UiPath.OrchestratorJobs.Contracts.Activities.JobLogs;
using UiPath.OrchestratorJobs.Contracts.Activities.Jobs;
using UiPath.OrchestratorJobs.Contracts.Assets;
using UiPath.OrchestratorJobs.Contracts.Models;
using UiPath.OrchestratorJobs.Contracts.Queues.Activities.Queues;
using UiPath.OrchestratorJobs.Contracts.Queues.Activities.QueueItems;
using UiPath.OrchestratorJobs.SharedProxies.ServicesProxies;
using Array = System.Array;
using GlobalConstantsNamespace;
using GlobalVariablesNamespace;
using Math = System.Math;
using String = System.String;
using StringComparison = System.StringComparison;
using ConfigurationManager = System.Configuration.ConfigurationManager;
using ConfigurationElement = System.Configuration.ConfigurationElement;
using CryptographicException = System.Security.Cryptography.CryptographicException;
using DataRowExtensions = System.Data.DataRowExtensions;
using DataTableExtensions = System.Data.DataTableExtensions;
using ProtectedData = System.Security.Cryptography.ProtectedData;
using DataProtectionScope = System.Security.Cryptography.DataProtectionScope;
using XAttribute = System.Xml.Linq.XAttribute;
using JsonConvert = Newtonsoft.Json.JsonConvert;
using StringWriter = System.IO.StringWriter;
#pragma warning disable

namespace QuadaRa{
    /// <summary>
    /// Browsable(true) keeps the activity visible to component-model designers, and Category files
    /// it under "QuadaRa" there. Main derives from Activity rather than CodeActivity, so it has no
    /// Execute body of its own. All of its run-time behaviour comes from the activity tree that the
    /// Implementation delegate returns, which means changing what Main does means changing
    /// GetImplementation.
    /// </summary>
    [System.ComponentModel.Browsable(true)]
    [System.ComponentModel.Category("QuadaRa")]
    public class Main: System.Activities.Activity{

        /// <summary>
        /// The resource name "QuadaRa.Main" must match a manifest resource in this assembly for
        /// lookups through _rm to succeed. The ResourceManager is created here, but resources are
        /// only loaded when something is looked up.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("QuadaRa.Main", typeof(Main).Assembly);

        /// <summary>
        /// Runs setup in a fixed order: the constructor dictionary first, then the expression
        /// namespaces and references, then the Implementation delegate and the compiled-expression
        /// root. No activity tree is built here; building is deferred until Implementation is
        /// invoked, and it happens again on every invocation.
        /// </summary>
        public Main(){
            // Must exist before GetImplementation runs, because the Dictionary copy constructor
            // there throws ArgumentNullException on a null source. It must also exist before any
            // InitFromConstructor call, which would otherwise throw NullReferenceException.
            // Creating it as the first statement satisfies both.
            ConstructorIdRefDictionary = new Dictionary<object, string>();
            // The names in this list are the imports available to expression texts in the
            // implementation, such as "mois" and the quoted month names. A type that an expression
            // refers to by its short name needs its namespace listed here. The list is attached to
            // this activity instance, so every tree that GetImplementation builds for it shares
            // the same imports.
            TextExpression.SetNamespacesForImplementation(this, new List<string> {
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
                // Lists the assemblies whose types expression text in the implementation may use.
                // Each entry gives only a simple name, with no version, culture or public key
                // token. Like the namespace list, it is attached to this instance before
                // Implementation is set, so it is already in place for the first build.
                TextExpression.SetReferencesForImplementation(this, new List<AssemblyReference> {
                    new AssemblyReference {
                        // An AssemblyName built from a bare string like this carries just that
                        // simple name. The Visual Basic entry is relevant because every
                        // non-literal expression in the tree is a VisualBasicValue or a
                        // VisualBasicReference: the Switch expression, the dialog's Result and
                        // each message box Text.
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("mscorlib")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("PresentationCore")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Activities")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Collections")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Composition")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Core")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Data")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Drawing")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Linq")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Memory")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xaml")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xml")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")
                    },
                    new AssemblyReference {
                        AssemblyName = new System.Reflection.AssemblyName("WindowsBase")
                    }});
                    // Implementation is a Func<Activity>, so assigning it builds nothing. Each
                    // invocation of the delegate calls GetImplementation, which creates brand-new
                    // activity objects and a new IdRefDictionary, so two invocations never share
                    // nodes or a dictionary. A tree returned earlier is not updated by a later
                    // call.
                    Implementation = () => GetImplementation();
                    // Gives the runtime an expression root object, constructed with a reference to
                    // this activity, through which the Visual Basic expression texts of the
                    // implementation are evaluated. It is set inside the constructor, so it is in
                    // place before anything can invoke Implementation.
                    CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_fbb5.Main_Expressions(this));
            }
            // method with the actual implementation
            private System.Activities.Activity GetImplementation() {
                // Copies ConstructorIdRefDictionary rather than reusing it, so entries that Init
                // adds during this build stay out of the constructor's map, and the next call
                // starts again from only the constructor's entries. This assignment has to come
                // first: every Init call in the return statement adds to this property and would
                // throw NullReferenceException if it were still null, or ArgumentException on
                // nodes left over from a shared map.
                IdRefDictionary = new Dictionary<object,string>(ConstructorIdRefDictionary);
                // Runs its two children in order: the InputDialog stores the value in mois, then
                // the Switch reads mois and runs only the matching case. For input 3, mois is 3
                // and case 3 shows "Mars"; for 8 it shows "Août". Any value outside 1 to 12, such
                // as 0, 13 or -4, falls to Default and shows "Mois inconnu". mois is declared on
                // this Sequence, and the dialog's Result and the Switch expression reach it by the
                // text "mois", so renaming it means changing all three strings. Every message box
                // has TopMost true, one OK button and AutoCloseAfter parsed from "00:00:00", which
                // is zero.
                return (System.Activities.Statements.Sequence)(Init(new System.Activities.Statements.Sequence() {
                    Variables = {new Variable<System.Int32>("mois")},
                    Activities = {(UiPath.Core.Activities.InputDialog)(Init(new UiPath.Core.Activities.InputDialog() {
                        Title = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() { Value = "Numéro du mois" , DisplayName = "Literal<String>" } ),
                        Label = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>() { Value = "Saisie du n°" , DisplayName = "Literal<String>" } ),
                        Options = null,
                        OptionsString = null,
                        IsPassword = false,
                        TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = false , DisplayName = "Literal<Boolean>" } ),
                        Result = (System.Activities.OutArgument<System.Int32>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Int32>() { ExpressionText = "mois" , DisplayName = "VisualBasicReference<Int32>" } ),
                        DisplayName = "Saisie du nombre (entre 1 et 12)"
                    }, "InputDialog_1")),
                    (System.Activities.Statements.Switch<System.Int32>)(Init(new System.Activities.Statements.Switch<System.Int32>() {
                        Cases = {{1, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Janvier\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_7"))}, {2, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Février\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_8"))}, {3, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Mars\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_4"))}, {4, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Avril\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_5"))}, {5, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Mai\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_6"))}, {6, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Juin\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_10"))}, {7, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Juillet\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_11"))}, {8, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Août\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_12"))}, {9, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Septembre\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_13"))}, {10, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Octobre\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_14"))}, {11, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Novembre\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_15"))}, {12, (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Décembre\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_16"))}},
                        Expression = new System.Activities.InArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>() {ExpressionText = "mois" } ),
                        Default = (UiPath.Core.Activities.MessageBox)(Init(new UiPath.Core.Activities.MessageBox() {
                            Text = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>() {ExpressionText = "\"Mois inconnu\"" } ),
                            AutoCloseAfter = new System.Activities.InArgument<System.TimeSpan>(new System.Activities.Expressions.Literal<System.TimeSpan>() { Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:00"))) , DisplayName = "Literal<TimeSpan>" } ),
                            Buttons = new System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.ButtonOptions>() { Value = UiPath.Core.Activities.ButtonOptions.OK , DisplayName = "Literal<ButtonOptions>" } ),
                            Caption = null,
                            TopMost = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>() { Value = true , DisplayName = "Literal<Boolean>" } ),
                            ChosenButton = null,
                            DisplayName = "Affichage"
                        }, "MessageBox_9")),
                        DisplayName = "Détermination du nom du mois"
                    }, "Switch`1_1"))},
                    DisplayName = "Nom du mois"
                }, "Sequence_3"));
            }
            /// <summary>
            /// A map from node to id string that every build copies into IdRefDictionary. It is
            /// filled only through InitFromConstructor. Because GetImplementation copies it rather
            /// than sharing it, entries added after a copy is made do not reach that copy; they
            /// show up only in builds that come later.
            /// </summary>
            internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {get;set;}
            /// <summary>
            /// Registers a node under idRef in the constructor-time map and returns the same node.
            /// Returning it unchanged lets a call wrap an object-creation expression inline, the
            /// same way Init does for build-time nodes.
            /// </summary>
            private object InitFromConstructor(object node, string idRef) {
                // Dictionary.Add throws ArgumentException if the node is already a key and
                // ArgumentNullException if it is null, so each node can be registered only once
                // and must not be null.
                ConstructorIdRefDictionary.Add(node,idRef);
                return node;
            }

            /// <summary>
            /// A map from each activity node of the current build to its id string, such as
            /// "Switch`1_1" or "MessageBox_9". GetImplementation replaces it at the start of every
            /// build, so after a build it holds the constructor's entries plus the nodes of that
            /// one build only. Nodes from an earlier build can no longer be found in it.
            /// </summary>
            internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {get;set;}
            /// <summary>
            /// Files node under idRef and returns the same object typed as object, which is why
            /// every call site casts the result back to its concrete type. Calls nested in an
            /// object initializer run before the enclosing Init. So in GetImplementation the
            /// InputDialog is added first, then the thirteen MessageBox nodes in case order 1 to 12
            /// followed by Default, then the Switch, and the Sequence last: sixteen entries on top
            /// of the copied seed.
            /// </summary>
            private object Init(object node, string idRef) {
                // Keys are the node objects, not the id strings. Adding the same node twice throws
                // ArgumentException. A null IdRefDictionary throws NullReferenceException here,
                // which is why GetImplementation assigns the property before it builds any node.
                IdRefDictionary.Add(node,idRef);
                return node;
            }
        }
    }
