// Stand-in for UiPath's Get Python Object activity (UiPath.Python.Activities): converts a Python
// object to the .NET type asked for.
using System.Activities;
using Python.Runtime;

namespace UiPath.Python.Activities
{
    public class GetObject<T> : CodeActivity
    {
        public InArgument<PythonObject> PythonObject { get; set; }

        public OutArgument<T> Result { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            PythonEngineSession.Of(context);
            var value = PythonObject.Get(context);
            using (Py.GIL())
                Result?.Set(context, value.Value.As<T>());
        }
    }
}
