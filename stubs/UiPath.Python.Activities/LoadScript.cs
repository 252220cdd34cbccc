// Stand-in for UiPath's Load Python Script activity (UiPath.Python.Activities): runs the script
// file (a relative path is taken from the current folder) as a module of its own and gives that
// module. The workflows leave Code null.
using System.Activities;
using System.IO;
using Python.Runtime;

namespace UiPath.Python.Activities
{
    public class LoadScript : CodeActivity
    {
        public InArgument<string> ScriptFile { get; set; }

        public InArgument<string> Code { get; set; }

        public OutArgument<PythonObject> Result { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            PythonEngineSession.Of(context);
            var file = System.IO.Path.GetFullPath(ScriptFile.Get(context));
            var code = File.ReadAllText(file);
            using (Py.GIL())
            {
                var module = Py.CreateScope(System.IO.Path.GetFileNameWithoutExtension(file));
                module.Set("__file__", file);
                module.Exec(code);
                Result?.Set(context, new PythonObject(module));
            }
        }
    }
}
