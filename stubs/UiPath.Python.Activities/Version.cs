// Stand-in for UiPath.Python's Version: the Python version a scope asks for. The workflows give
// Auto or Default; here both take the one library the scope finds (see PythonEngineSession).
namespace UiPath.Python
{
    public enum Version
    {
        Auto,
        Default,
    }
}
