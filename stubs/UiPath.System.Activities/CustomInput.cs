// Stand-in for UiPath's Custom Input activity (UiPath.Core.Activities), which shows an HTML page and
// returns the text the page hands back: here the console is the page. It reads the form of the page
// at URI, asks for each of its named fields in turn (text inputs, lists, text areas; the label given
// by the page's <label for=...>, the choices of a list), and returns the answers as the page would:
// a JSON array holding one object, each field's name giving its answer as a string.
using System;
using System.Activities;
using System.IO;
using System.Linq;
using System.Net;
using System.Text.Encodings.Web;
using System.Text.Json;
using System.Text.Json.Nodes;
using System.Text.RegularExpressions;

namespace UiPath.Core.Activities
{
    public class CustomInput : CodeActivity
    {
        private static readonly Regex Field = new(@"<select\b(?<attributes>[^>]*)>(?<options>.*?)</select>|<(?:input|textarea)\b(?<attributes>[^>]*)>", RegexOptions.IgnoreCase | RegexOptions.Singleline);
        private static readonly Regex Label = new(@"<label\b[^>]*\bfor\s*=\s*[""']([^""']*)[""'][^>]*>(.*?)</label>", RegexOptions.IgnoreCase | RegexOptions.Singleline);
        private static readonly Regex Option = new(@"<option\b[^>]*?(?:\bvalue\s*=\s*[""']([^""']*)[""'][^>]*)?>(.*?)(?=<option\b|</select>|</option>)", RegexOptions.IgnoreCase | RegexOptions.Singleline);
        private static readonly string[] NotAsked = { "submit", "button", "reset", "hidden", "image" };

        public InArgument<string> URI { get; set; }

        public OutArgument<string> Result { get; set; }

        public InArgument<int> Width { get; set; }

        public InArgument<int> Height { get; set; }

        public InArgument<bool> TopMost { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var page = File.ReadAllText(URI.Get(context));
            var labels = Label.Matches(page).GroupBy(m => m.Groups[1].Value).ToDictionary(g => g.Key, g => Text(g.First().Groups[2].Value));
            Console.WriteLine($"[{DisplayName}] {URI.Get(context)}");
            var answers = new JsonObject();
            foreach (Match field in Field.Matches(page))
            {
                var attributes = field.Groups["attributes"].Value;
                var name = Attribute(attributes, "name");
                if (name == null || NotAsked.Contains(Attribute(attributes, "type")?.ToLowerInvariant()))
                    continue;
                var id = Attribute(attributes, "id") ?? name;
                Console.WriteLine($"{(labels.TryGetValue(id, out var label) ? label : name)} :");
                var choices = Option.Matches(field.Groups["options"].Value).Select(o => o.Groups[1].Success ? o.Groups[1].Value : Text(o.Groups[2].Value)).ToList();
                if (choices.Count > 0)
                    Console.WriteLine("Choix : " + string.Join(" | ", choices));
                answers[name] = Console.ReadLine() ?? string.Empty;
            }
            var options = new JsonSerializerOptions { Encoder = JavaScriptEncoder.UnsafeRelaxedJsonEscaping };
            Result.Set(context, new JsonArray(answers).ToJsonString(options));
        }

        private static string Attribute(string attributes, string name)
        {
            var match = Regex.Match(attributes, $@"\b{name}\s*=\s*(?:""([^""]*)""|'([^']*)'|([^\s>]+))", RegexOptions.IgnoreCase);
            return match.Success ? WebUtility.HtmlDecode(match.Groups[1].Success ? match.Groups[1].Value : match.Groups[2].Success ? match.Groups[2].Value : match.Groups[3].Value) : null;
        }

        private static string Text(string html) => WebUtility.HtmlDecode(Regex.Replace(html, "<[^>]*>", string.Empty)).Trim();
    }
}
