// Stand-in for UiPath's InputDialog activity (UiPath.Core.Activities): the console is the dialog.
using System;
using System.Activities;
using System.Globalization;

namespace UiPath.Core.Activities
{
    /// <summary>Prints the title and label, lists the choices when there are some, reads the answer
    /// from standard input and converts it to the type of the argument bound to Result.</summary>
    public class InputDialog : CodeActivity
    {
        public InArgument<string> Title { get; set; }

        public InArgument<string> Label { get; set; }

        public InArgument<string[]> Options { get; set; }

        public InArgument<string> OptionsString { get; set; }

        public bool IsPassword { get; set; }

        public InArgument<bool> TopMost { get; set; }

        public OutArgument Result { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            Console.WriteLine($"[{Title?.Get(context)}] {Label?.Get(context)}");
            var choices = Options?.Get(context) ?? OptionsString?.Get(context)?.Split(';');
            if (choices != null)
                Console.WriteLine("Choix : " + string.Join(" | ", choices));
            var answer = Console.ReadLine() ?? string.Empty;
            if (Result == null)
                return;
            var type = Nullable.GetUnderlyingType(Result.ArgumentType) ?? Result.ArgumentType;
            Result.Set(context, type == typeof(string) || type == typeof(object) ? answer : Convert.ChangeType(answer.Trim(), type, CultureInfo.InvariantCulture));
        }
    }
}
