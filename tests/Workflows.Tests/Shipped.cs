using System.IO;
using System.Runtime.CompilerServices;

namespace Workflows.Tests
{
    /// <summary>Files a workflow ships in its folder (NNN_Name/src/), such as the Python scripts it loads.</summary>
    internal static class Shipped
    {
        /// <summary>Copies a shipped file, given relative to the repository, into the workflow's folder.</summary>
        public static void CopyTo(Robot robot, string relativePath, [CallerFilePath] string caller = "")
        {
            var repository = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(caller), "..", ".."));
            File.Copy(Path.Combine(repository, relativePath), robot.PathOf(Path.GetFileName(relativePath)));
        }
    }
}
