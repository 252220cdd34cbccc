using System;
using System.IO;
using Xunit;

// Workflows share the console and the current folder: one at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Workflows.Tests
{
    /// <summary>Starts a workflow as the Robot does, in a folder of its own, with the given standard
    /// input, and returns its exit code and everything it printed.</summary>
    internal sealed class Robot : IDisposable
    {
        public Robot()
        {
            Folder = Directory.CreateTempSubdirectory("workflow-").FullName;
        }

        public string Folder { get; }

        public string PathOf(string name) => Path.Combine(Folder, name);

        public (int ExitCode, string Output) Run(string assemblyName, params string[] inputLines)
        {
            var (input, output, error, folder) = (Console.In, Console.Out, Console.Error, Directory.GetCurrentDirectory());
            var printed = new StringWriter();
            try
            {
                // No input lines: the console is at its end, as when a dialog is cancelled.
                Console.SetIn(new StringReader(inputLines.Length == 0 ? "" : string.Join("\n", inputLines) + "\n"));
                Console.SetOut(printed);
                Console.SetError(printed);
                Directory.SetCurrentDirectory(Folder);
                return (UiPath.Robot.Program.Run(assemblyName), printed.ToString());
            }
            finally
            {
                Directory.SetCurrentDirectory(folder);
                Console.SetIn(input);
                Console.SetOut(output);
                Console.SetError(error);
            }
        }

        public void Dispose() => Directory.Delete(Folder, true);
    }
}
