// Stand-in for the UiPath Robot: loads a workflow's assembly, asks its map for the activity of
// "Main.xaml" (or creates <Project>.Main where the project has no map), and runs it in the current
// folder, which stands for the project folder. A fault is printed and ends the run with code 1.
using System;
using System.Activities;
using System.Linq;
using System.Reflection;

namespace UiPath.Robot
{
    public static class Program
    {
        private const string MapTypeName = "UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083";

        public static int Main(string[] args)
        {
            if (args.Length != 1)
            {
                Console.Error.WriteLine("usage: dotnet run --project stubs/UiPath.Robot -- <AssemblyName>");
                return 2;
            }
            return Run(args[0]);
        }

        /// <summary>Starts the workflow of the given assembly and runs it to its end.</summary>
        public static int Run(string assemblyName)
        {
            try
            {
                WorkflowInvoker.Invoke(Load(assemblyName));
                return 0;
            }
            catch (Exception exception)
            {
                while (exception is TargetInvocationException && exception.InnerException != null)
                    exception = exception.InnerException;
                Console.Error.WriteLine($"Erreur : {exception.GetType().Name} : {exception.Message}");
                return 1;
            }
        }

        private static Activity Load(string assemblyName)
        {
            var assembly = Assembly.Load(new AssemblyName(assemblyName));
            var map = assembly.GetType(MapTypeName);
            if (map != null)
                return (Activity)map.GetMethod("MapFilePathToActivity").Invoke(null, new object[] { "Main.xaml" })
                    ?? throw new InvalidOperationException($"The map of {assemblyName} gives no activity for Main.xaml.");
            var project = assemblyName.EndsWith("_Main", StringComparison.Ordinal) ? assemblyName[..^"_Main".Length] : assemblyName;
            var type = assembly.GetType(project + ".Main")
                ?? assembly.GetTypes().Single(t => t.Name == "Main" && typeof(Activity).IsAssignableFrom(t));
            return (Activity)Activator.CreateInstance(type);
        }
    }
}
