// Stand-in for UiPath's DeleteFileX activity (UiPath.Core.Activities).
using System.Activities;

namespace UiPath.Core.Activities
{
    /// <summary>Deletes a file, relative to the project folder; a file that does not exist is no fault.</summary>
    public class DeleteFileX : CodeActivity
    {
        public InArgument<string> Path { get; set; }

        protected override void Execute(CodeActivityContext context) => System.IO.File.Delete(Path.Get(context));
    }
}
