// Stand-in for UiPath.Python's PythonObject: a Python object that the Python activities hand to
// one another (a loaded script, a method's result). The workflows only pass it along.
using Python.Runtime;

namespace UiPath.Python
{
    public class PythonObject
    {
        internal PythonObject(PyObject value)
        {
            Value = value;
        }

        internal PyObject Value { get; }
    }
}
