using Activities1 = System.Activities;
using Activities3 = System.Activities.Statements;
using Activities4 = System.Activities.Expressions;
using Activities5 = System.Activities.XamlIntegration;
using Activities6 = UiPath.IntegrationService.Activities.Runtime.Activities;
using Activities8 = System.Activities.Validation;
using Collections7 = System.Collections;
using Collections9 = System.Collections.ObjectModel;
using Microsoft.VisualBasic.Activities;
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Data;
using System.Diagnostics;
using System.Linq;
using System.Net.Mail;
using System.Windows.Markup;
using System.Xml;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.IntegrationService.Activities.Runtime.Activities;
using UiPath.IntegrationService.Activities.Runtime.Helpers.TypeDetailsCustomization;
using UiPath.IntegrationService.Activities.Runtime.Models;
using UiPath.IntegrationService.Activities.Runtime.Models.FilterBuilder;
using UiPath.IntegrationService.Activities.SWEntities.C0A7AD062D7_v2_sub_chat_sub_completion_Create.Bundle;
using UiPath.Platform.Activities;

namespace Test
{
  [System.ComponentModel.CategoryAttribute("Test")]
  [System.ComponentModel.BrowsableAttribute(true)]
  public class Main : Activities1.Activity
  {
    public Main()
    {
      this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
      System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[]
      {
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
        "System.Linq.Expressions"
      });
      System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[]
      {
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.IntegrationService.Activities.Runtime") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("C0A7AD062D7_v2_sub_c.gqfct2vjr1B1IZqez3aOmB33") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric") },
        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") }
      });
      this.Implementation = new System.Func<System.Activities.Activity>(GetImplementation);
      System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_krx30psw0v.Main_Expressions(this));
    }
    
    System.Activities.Activity GetImplementation()
    {
      this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
      var implementation = new System.Activities.Variable<string>()
      {
        Name = "reponseChatGPT",
        Modifiers = Activities1.VariableModifiers.None
      };
      
      
      return ((System.Activities.Statements.Sequence)Init((new System.Activities.Statements.Sequence()
      {
        Variables = {implementation},
        Activities = 
        {
          ((UiPath.IntegrationService.Activities.Runtime.Activities.ConnectorActivity)Init((new UiPath.IntegrationService.Activities.Runtime.Activities.ConnectorActivity()
          {
            UiPathActivityTypeId = "296e94c2-5189-3dec-8228-e1d757da7de8",
            ConnectionId = "568e7c54-dad6-4465-8868-420a7ad062d7",
            Configuration = _rm.GetString("rv4"),
            FieldObjects = new System.Collections.ObjectModel.Collection<UiPath.IntegrationService.Activities.Runtime.Models.FieldObject>()
            {
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "model",
                Value = ((System.Activities.InArgument<string>)(new System.Activities.InArgument<string>()
                {
                  Expression = ((System.Activities.Activity<string>)(new System.Activities.Expressions.Literal<string>()
                  {
                    Value = @"gpt-3.5-turbo",
                    Result = null,
                    DisplayName = "Literal<String>"
                  })),
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "prompt",
                Value = ((System.Activities.InArgument<string>)(new System.Activities.InArgument<string>()
                {
                  Expression = ((System.Activities.Activity<string>)(new System.Activities.Expressions.Literal<string>()
                  {
                    Value = @"Qui est Napoléon",
                    Result = null,
                    DisplayName = "Literal<String>"
                  })),
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "image_type",
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "_file",
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "image_url",
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "instruction",
                Value = ((System.Activities.InArgument<string>)(new System.Activities.InArgument<string>())),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "max_tokens",
                Value = ((System.Activities.InArgument<int>)(new System.Activities.InArgument<int>()
                {
                  Expression = ((System.Activities.Activity<int>)(new System.Activities.Expressions.Literal<int>()
                  {
                    Value = 1920,
                    Result = null,
                    DisplayName = "Literal<Int32>"
                  })),
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "n",
                Value = ((System.Activities.InArgument<int>)(new System.Activities.InArgument<int>()
                {
                  Expression = ((System.Activities.Activity<int>)(new System.Activities.Expressions.Literal<int>()
                  {
                    Value = 1,
                    Result = null,
                    DisplayName = "Literal<Int32>"
                  })),
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "temperature",
                Value = ((System.Activities.InArgument<double>)(new System.Activities.InArgument<double>()
                {
                  Expression = ((System.Activities.Activity<double>)(new System.Activities.Expressions.Literal<double>()
                  {
                    Value = 1,
                    Result = null,
                    DisplayName = "Literal<Double>"
                  })),
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "top_p",
                Value = ((System.Activities.InArgument<double>)(new System.Activities.InArgument<double>()
                {
                  Expression = ((System.Activities.Activity<double>)(new System.Activities.Expressions.Literal<double>()
                  {
                    Value = 1,
                    Result = null,
                    DisplayName = "Literal<Double>"
                  })),
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "_stop",
                Value = ((System.Activities.InArgument<string>)(new System.Activities.InArgument<string>())),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "presence_penalty",
                Value = ((System.Activities.InArgument<double>)(new System.Activities.InArgument<double>()
                {
                  Expression = ((System.Activities.Activity<double>)(new System.Activities.Expressions.Literal<double>()
                  {
                    Value = 0,
                    Result = null,
                    DisplayName = "Literal<Double>"
                  })),
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "frequency_penalty",
                Value = ((System.Activities.InArgument<double>)(new System.Activities.InArgument<double>()
                {
                  Expression = ((System.Activities.Activity<double>)(new System.Activities.Expressions.Literal<double>()
                  {
                    Value = 0,
                    Result = null,
                    DisplayName = "Literal<Double>"
                  })),
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "user",
                Value = ((System.Activities.InArgument<string>)(new System.Activities.InArgument<string>())),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "out_text",
                Value = ((System.Activities.OutArgument<string>)(new System.Activities.OutArgument<string>()
                {
                  Expression = ((System.Activities.Activity<Location<string>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<string>()
                  {
                    ExpressionText = "reponseChatGPT",
                    Result = null,
                    DisplayName = "VisualBasicReference<String>"
                  })),
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              },
              new UiPath.IntegrationService.Activities.Runtime.Models.FieldObject()
              {
                Name = "Jit_v2_sub_chat_sub_completion",
                Value = ((System.Activities.OutArgument<UiPath.IntegrationService.Activities.SWEntities.C0A7AD062D7_v2_sub_chat_sub_completion_Create.Bundle.v2_sub_chat_sub_completion_Create>)(new System.Activities.OutArgument<UiPath.IntegrationService.Activities.SWEntities.C0A7AD062D7_v2_sub_chat_sub_completion_Create.Bundle.v2_sub_chat_sub_completion_Create>()
                {
                  Expression = null,
                  EvaluationOrder = -1
                })),
                Type = UiPath.IntegrationService.Activities.Runtime.Models.FieldObjectType.InputOutput
              }
            },
            DisplayName = "Generate Chat Completion"
          }), "ConnectorActivity_1")),
          ((UiPath.Core.Activities.MessageBox)Init((new UiPath.Core.Activities.MessageBox()
          {
            Text = ((System.Activities.InArgument<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Réponse : ChatGPT : \" + reponseChatGPT"))),
            AutoCloseAfter = ((System.Activities.InArgument<System.TimeSpan>)(new System.Activities.InArgument<System.TimeSpan>()
            {
              Expression = ((System.Activities.Activity<TimeSpan>)(new System.Activities.Expressions.Literal<TimeSpan>()
              {
                Value = ((System.TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFromInvariantString("00:00:00")),
                Result = null,
                DisplayName = "Literal<TimeSpan>"
              })),
              EvaluationOrder = -1
            })),
            Buttons = default(System.Activities.InArgument<UiPath.Core.Activities.ButtonOptions>),
            Caption = default(System.Activities.InArgument<string>),
            TopMost = default(System.Activities.InArgument<bool>),
            ChosenButton = default(System.Activities.OutArgument<string>),
            DisplayName = "Message Box"
          }), "MessageBox_1"))
        },
        DisplayName = "Main Sequence"
      }), "Sequence_1"));
    }
    
    /// <summary>
    ///  This property supports the internal infrastructure and is not intended to be used directly from your code.
    /// </summary>
    internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
    {
      get;
      set;
    }
    
    object InitFromConstructor(object node, string idRef)
    {
      ConstructorIdRefDictionary.Add(node, idRef);
      return node;
    }
    
    System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("Test.Main", typeof(Test.Main).Assembly);
    
    /// <summary>
    ///  This property supports the internal infrastructure and is not intended to be used directly from your code.
    /// </summary>
    internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
    {
      get;
      set;
    }
    
    object Init(object node, string idRef)
    {
      this.IdRefDictionary.Add(node, idRef);
      return node;
    }
  }
}
