// Stand-in for UiPath's dialog activities (UiPath.Core.Activities): the console is the screen.
using System;
using System.Activities;

namespace UiPath.Core.Activities
{
    public enum ButtonOptions
    {
        OK,
        Ok = OK,
    }

    /// <summary>Prints its caption and text; the only button is OK.</summary>
    public class MessageBox : CodeActivity
    {
        public InArgument<object> Text { get; set; }

        public InArgument<string> Caption { get; set; }

        public InArgument<ButtonOptions> Buttons { get; set; }

        public InArgument<TimeSpan> AutoCloseAfter { get; set; }

        public InArgument<bool> TopMost { get; set; }

        public OutArgument<string> ChosenButton { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var caption = Caption?.Get(context);
            if (!string.IsNullOrEmpty(caption))
                Console.WriteLine($"[{caption}]");
            Console.WriteLine(Text?.Get(context));
            ChosenButton?.Set(context, "Ok");
        }
    }

    /// <summary>Asks for a folder: prints a prompt and reads the path from standard input.</summary>
    public class SelectFolder : CodeActivity
    {
        public OutArgument<string> SelectedFolder { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            Console.WriteLine($"{DisplayName} (dossier) :");
            SelectedFolder?.Set(context, Console.ReadLine()?.Trim());
        }
    }
}
