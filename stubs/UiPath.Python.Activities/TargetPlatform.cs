// Stand-in for UiPath.Python's TargetPlatform: the bitness of the interpreter a scope loads. The
// workflows give x64; here the library of this machine is loaded in this process, whatever its
// architecture.
namespace UiPath.Python
{
    public enum TargetPlatform
    {
        x64,
    }
}
