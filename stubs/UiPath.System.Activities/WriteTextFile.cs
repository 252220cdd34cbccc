// Stand-in for UiPath's WriteTextFile activity (UiPath.Core.Activities).
using System.Activities;
using System.Text;

namespace UiPath.Core.Activities
{
    /// <summary>Writes a text file, relative to the project folder, replacing what it held.</summary>
    public class WriteTextFile : CodeActivity
    {
        public InArgument<string> FileName { get; set; }

        public InArgument<string> Text { get; set; }

        public InArgument<string> Encoding { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            try
            {
                var encoding = Encoding?.Get(context);
                // An unbound or empty Encoding writes UTF-8 without a byte-order mark; an unknown
                // encoding name makes GetEncoding throw.
                System.IO.File.WriteAllText(FileName.Get(context), Text?.Get(context),
                    string.IsNullOrEmpty(encoding) ? new UTF8Encoding(false) : System.Text.Encoding.GetEncoding(encoding));
            }
            catch when (ContinueOnError != null && ContinueOnError.Get(context))
            {
            }
        }
    }
}
