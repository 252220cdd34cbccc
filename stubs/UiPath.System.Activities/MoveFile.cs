// Stand-in for UiPath's MoveFile activity (UiPath.Core.Activities).
using System.Activities;
using System.IO;
using UiPath.Platform.ResourceHandling;

namespace UiPath.Core.Activities
{
    /// <summary>Moves a file to a destination path, or into a destination folder that exists; an
    /// existing destination file is replaced only when Overwrite is set.</summary>
    public class MoveFile : CodeActivity
    {
        public InArgument<string> Path { get; set; }

        public InArgument<string> Destination { get; set; }

        public InArgument<ILocalResource> PathResource { get; set; }

        public InArgument<IResource> DestinationResource { get; set; }

        public bool Overwrite { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var path = Path?.Get(context) ?? PathResource?.Get(context)?.LocalPath;
            var destination = Destination?.Get(context) ?? DestinationResource?.Get(context)?.FullName;
            try
            {
                if (Directory.Exists(destination))
                    destination = System.IO.Path.Combine(destination, System.IO.Path.GetFileName(path));
                File.Move(path, destination, Overwrite);
            }
            catch when (ContinueOnError != null && ContinueOnError.Get(context))
            {
            }
        }
    }
}
