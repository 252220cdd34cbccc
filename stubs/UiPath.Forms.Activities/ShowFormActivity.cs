// Stand-in for UiPath's ShowFormActivity (UiPath.Forms.Activities): the form window is the console.
// The form definition is the project's .uiform file whose "id" is the activity's FormId, read from
// the project folder (the current folder); its fields are its "components", each with a "key"
// naming the argument it fills and a "label" to show.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text.Json;

namespace UiPath.Forms.Activities
{
    /// <summary>Prints the title, then asks for each field of the form in the order of its definition,
    /// reading each answer from standard input into the argument named by the field's key.</summary>
    public class ShowFormActivity : CodeActivity
    {
        public string FormId { get; set; }

        public InArgument<string> Title { get; set; }

        public Dictionary<string, Argument> Arguments { get; set; } = new Dictionary<string, Argument>();

        public bool IsAsync { get; set; }

        public InArgument<int> Height { get; set; }

        public InArgument<int> Width { get; set; }

        public InArgument<int> Left { get; set; }

        public InArgument<int> Top { get; set; }

        public InArgument<bool> ShowInTaskbar { get; set; }

        public InArgument<bool> ShowMargin { get; set; }

        public InArgument<bool> TopMost { get; set; }

        public InArgument<string> WindowState { get; set; }

        public InArgument<string> InstanceName { get; set; }

        public OutArgument<object> Result { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var fields = Fields(FormId);
            Console.WriteLine($"[{Title?.Get(context)}]");
            foreach (var (key, label) in fields)
            {
                Console.WriteLine($"{label} :");
                var answer = Console.ReadLine() ?? string.Empty;
                if (!Arguments.TryGetValue(key, out var argument) || argument.Direction == ArgumentDirection.In)
                    continue;
                var type = Nullable.GetUnderlyingType(argument.ArgumentType) ?? argument.ArgumentType;
                argument.Set(context, type == typeof(string) || type == typeof(object) ? answer : Convert.ChangeType(answer.Trim(), type, CultureInfo.InvariantCulture));
            }
        }

        /// <summary>The key and label of each input field of the form with the given id.</summary>
        private static List<(string Key, string Label)> Fields(string formId)
        {
            foreach (var path in Directory.GetFiles(Directory.GetCurrentDirectory(), "*.uiform"))
            {
                using var form = JsonDocument.Parse(File.ReadAllText(path));
                if (!form.RootElement.TryGetProperty("id", out var id) || id.GetString() != formId)
                    continue;
                return form.RootElement.GetProperty("components").EnumerateArray()
                    .Where(c => c.TryGetProperty("key", out _) && c.GetProperty("type").GetString() != "button")
                    .Select(c => (c.GetProperty("key").GetString(), c.TryGetProperty("label", out var label) ? label.GetString() : c.GetProperty("key").GetString()))
                    .ToList();
            }
            throw new FileNotFoundException($"No form definition (.uiform) with the id {formId} in {Directory.GetCurrentDirectory()}.");
        }
    }
}
