// Stand-in for UiPath's AppendLine activity (UiPath.Core.Activities).
using System;
using System.Activities;
using System.Text;

namespace UiPath.Core.Activities
{
    /// <summary>Adds a line of text at the end of a text file, relative to the project folder; the file is
    /// created when it does not exist.</summary>
    public class AppendLine : CodeActivity
    {
        public InArgument<string> FileName { get; set; }

        public InArgument<string> File { get; set; }

        public InArgument<string> Text { get; set; }

        public InArgument<string> Encoding { get; set; }

        public InArgument<bool> UseDefaultEncoding { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            try
            {
                var encoding = Encoding?.Get(context);
                System.IO.File.AppendAllText(FileName.Get(context), Text?.Get(context) + Environment.NewLine,
                    string.IsNullOrEmpty(encoding) ? new UTF8Encoding(false) : System.Text.Encoding.GetEncoding(encoding));
            }
            catch when (ContinueOnError != null && ContinueOnError.Get(context))
            {
            }
        }
    }
}
