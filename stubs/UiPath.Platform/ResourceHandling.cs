// Stand-in for UiPath.Platform.ResourceHandling: a resource is a file on this machine.
using System.IO;

namespace UiPath.Platform.ResourceHandling
{
    public interface IResource
    {
        string FullName { get; }
    }

    public interface ILocalResource : IResource
    {
        string LocalPath { get; }
    }

    public sealed class LocalResource : ILocalResource
    {
        private LocalResource(string path)
        {
            LocalPath = Path.GetFullPath(path);
        }

        public string LocalPath { get; }

        public string FullName => LocalPath;

        public static ILocalResource FromPath(string path) => new LocalResource(path);
    }
}
