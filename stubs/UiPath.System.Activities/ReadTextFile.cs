// Stand-in for UiPath's ReadTextFile activity (UiPath.Core.Activities).
using System.Activities;
using System.IO;
using System.Text;

namespace UiPath.Core.Activities
{
    /// <summary>Reads a whole text file, relative to the project folder.</summary>
    public class ReadTextFile : CodeActivity
    {
        public InArgument<string> FileName { get; set; }

        public InArgument<string> File { get; set; }

        public InArgument<string> Encoding { get; set; }

        public OutArgument<string> Content { get; set; }

        public OutArgument<string> Result { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context) =>
            Content?.Set(context, System.IO.File.ReadAllText(FileName.Get(context), System.Text.Encoding.UTF8));
    }
}
