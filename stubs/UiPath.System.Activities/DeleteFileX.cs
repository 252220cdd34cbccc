// Stand-in for UiPath's Delete File activity (UiPath.Core.Activities.DeleteFileX).
using System.Activities;
using System.IO;

namespace UiPath.Core.Activities
{
    /// <summary>Deletes a file, relative to the project folder; a file that is not there is left
    /// alone (the workflows delete what a previous run may have written before writing it anew).</summary>
    public class DeleteFileX : CodeActivity
    {
        public InArgument<string> Path { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var path = Path.Get(context);
            if (File.Exists(path))
                File.Delete(path);
        }
    }
}
