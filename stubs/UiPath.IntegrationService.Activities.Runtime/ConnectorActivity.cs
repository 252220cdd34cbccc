// Stand-in for the Integration Service connector activity (UiPath.IntegrationService.Activities.Runtime.Activities).
// The service and its OpenAI connection cannot be reached here: the chat completion operation is
// answered on this machine from the request it is given (its model and prompt), and the reply is
// handed back through the out fields as the service would hand it: its text, and the whole reply
// read into the operation's output type.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;
using Newtonsoft.Json.Linq;
using UiPath.IntegrationService.Activities.Runtime.Models;

namespace UiPath.IntegrationService.Activities.Runtime.Activities
{
    public class ConnectorActivity : CodeActivity
    {
        public string UiPathActivityTypeId { get; set; }

        public string ConnectionId { get; set; }

        public string Configuration { get; set; }

        public Collection<FieldObject> FieldObjects { get; set; } = new Collection<FieldObject>();

        protected override void Execute(CodeActivityContext context)
        {
            var request = new Dictionary<string, object>();
            foreach (var field in FieldObjects.Where(f => f.Value?.Direction == ArgumentDirection.In))
                request[field.Name] = field.Value.Get(context);
            var model = request.GetValueOrDefault("model") as string;
            var prompt = request.GetValueOrDefault("prompt") as string;
            if (string.IsNullOrWhiteSpace(prompt))
                throw new InvalidOperationException($"The connector operation of '{DisplayName}' needs a prompt.");
            var text = $"{model} : réponse à « {prompt.Trim()} »";
            var reply = new JObject
            {
                ["id"] = "chatcmpl-" + Guid.NewGuid().ToString("N"),
                ["object"] = "chat.completion",
                ["created"] = DateTimeOffset.UtcNow.ToUnixTimeSeconds(),
                ["model"] = model,
                ["choices"] = new JArray(new JObject
                {
                    ["index"] = 0,
                    ["message"] = new JObject { ["role"] = "assistant", ["content"] = text },
                    ["finish_reason"] = "stop",
                }),
                ["text"] = text,
            };
            foreach (var field in FieldObjects.Where(f => f.Value?.Direction == ArgumentDirection.Out))
                field.Value.Set(context, field.Name == "out_text" ? text : reply.ToObject(field.Value.ArgumentType));
        }
    }
}
