// Stand-in for UiPath's Python Scope activity (UiPath.Python.Activities): starts the interpreter
// (see PythonEngineSession) and runs its body with the session as the body's argument. The
// interpreter runs in this process, whether Isolated is set or not; Path (the interpreter's
// folder), WorkingFolder, OperationTimeout and ShowConsole, which the workflows leave at their
// defaults or point at Windows folders, play no part here.
using System.Activities;

namespace UiPath.Python.Activities
{
    public class PythonScope : NativeActivity
    {
        public UiPath.Python.Version Version { get; set; }

        public InArgument<string> Path { get; set; }

        public InArgument<string> LibraryPath { get; set; }

        public UiPath.Python.TargetPlatform TargetPlatform { get; set; }

        public InArgument<string> WorkingFolder { get; set; }

        public InArgument<int> OperationTimeout { get; set; }

        public bool ShowConsole { get; set; }

        public bool Isolated { get; set; }

        public ActivityAction<object> Body { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var session = PythonEngineSession.Start(LibraryPath?.Get(context));
            context.ScheduleAction(Body, session);
        }
    }
}
