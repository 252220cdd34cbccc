// Stand-in for UiPath's Invoke Python Method activity (UiPath.Python.Activities): calls the named
// function of a loaded script with the given parameters, in order, and gives what it returns.
using System.Activities;
using System.Collections.Generic;
using System.Linq;
using Python.Runtime;

namespace UiPath.Python.Activities
{
    public class InvokeMethod : CodeActivity
    {
        public InArgument<PythonObject> Instance { get; set; }

        public InArgument<string> Name { get; set; }

        public InArgument<IEnumerable<object>> Parameters { get; set; }

        public OutArgument<PythonObject> Result { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            PythonEngineSession.Of(context);
            var instance = Instance.Get(context);
            var name = Name.Get(context);
            var parameters = Parameters?.Get(context) ?? Enumerable.Empty<object>();
            using (Py.GIL())
            {
                var arguments = parameters.Select(p => p is PythonObject o ? o.Value : p.ToPython()).ToArray();
                Result?.Set(context, new PythonObject(instance.Value.InvokeMethod(name, arguments)));
            }
        }
    }
}
