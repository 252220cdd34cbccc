// Stand-in for the Python engine session that UiPath's Python Scope hands to its body as the
// delegate argument "PythonEngineSessionProperty", where its activities look it up by name.
// The interpreter is started once per process, in this process, through pythonnet, and is never
// shut down (Python cannot be started again in the same process). Its library is not taken from
// the scope's Windows paths, which do not exist here, but from the PYTHONNET_PYDLL setting, else
// the scope's LibraryPath where that file exists, else Debian's libpython3.11 of this machine.
using System;
using System.Activities;
using System.IO;
using System.Linq;
using Python.Runtime;

namespace UiPath.Python.Activities
{
    internal sealed class PythonEngineSession
    {
        internal const string PropertyName = "PythonEngineSessionProperty";

        private const string LibrarySetting = "PYTHONNET_PYDLL";

        private static readonly object Gate = new object();

        private PythonEngineSession()
        {
        }

        /// <summary>Starts the interpreter if this process has not started it yet.</summary>
        internal static PythonEngineSession Start(string libraryPath)
        {
            lock (Gate)
            {
                if (!PythonEngine.IsInitialized)
                {
                    Runtime.PythonDLL = LibraryOf(libraryPath);
                    PythonEngine.Initialize();
                    PythonEngine.BeginAllowThreads();
                }
            }
            return new PythonEngineSession();
        }

        /// <summary>The session of the Python Scope around the running activity.</summary>
        internal static PythonEngineSession Of(ActivityContext context) =>
            context.DataContext.GetProperties()[PropertyName]?.GetValue(context.DataContext) as PythonEngineSession
            ?? throw new InvalidOperationException("A Python activity must run inside a Python Scope.");

        private static string LibraryOf(string libraryPath)
        {
            var setting = Environment.GetEnvironmentVariable(LibrarySetting);
            if (!string.IsNullOrEmpty(setting))
                return setting;
            if (!string.IsNullOrEmpty(libraryPath) && File.Exists(libraryPath))
                return libraryPath;
            return Directory.EnumerateDirectories("/usr/lib", "*-linux-gnu")
                .Select(folder => System.IO.Path.Combine(folder, "libpython3.11.so.1.0"))
                .FirstOrDefault(File.Exists)
                ?? throw new InvalidOperationException(
                    $"No Python library found at '{libraryPath}' nor under /usr/lib/*-linux-gnu: install libpython3.11 or set {LibrarySetting} to the library's path.");
        }
    }
}
