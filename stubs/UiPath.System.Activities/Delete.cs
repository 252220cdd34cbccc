// Stand-in for UiPath's Delete activity (UiPath.Core.Activities).
using System.Activities;
using System.IO;
using UiPath.Platform.ResourceHandling;

namespace UiPath.Core.Activities
{
    /// <summary>Deletes a file or a folder, given by path or as a local resource.</summary>
    public class Delete : CodeActivity
    {
        public InArgument<string> Path { get; set; }

        public InArgument<ILocalResource> ResourceFile { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var path = Path?.Get(context) ?? ResourceFile?.Get(context)?.LocalPath;
            try
            {
                if (Directory.Exists(path))
                    Directory.Delete(path, true);
                else if (File.Exists(path))
                    File.Delete(path);
                else
                    throw new FileNotFoundException($"Could not find '{path}'.", path);
            }
            catch when (ContinueOnError != null && ContinueOnError.Get(context))
            {
            }
        }
    }
}
