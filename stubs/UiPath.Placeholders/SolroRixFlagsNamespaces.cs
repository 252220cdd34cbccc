// Placeholders for what SolroRix's C# CompilationFlags (093) imports but uses nothing of, and that no
// registry or other stand-in serves: WPF's System.Windows.Controls and the target of its alias
// `Win32 = UiPath.UIAutomationNext.API.Contracts.Win32`. Nothing calls them.
namespace System.Windows.Controls
{
    public static class SolroRixFlagsPlaceholder { }
}

namespace UiPath.UIAutomationNext.API.Contracts
{
    public static class Win32 { }
}
