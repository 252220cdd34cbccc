// Placeholder for the namespace System.Xaml (the XAML services the workflow runtime ships with on
// Windows), which the C# expression roots import (`using System.Xaml;`) and use no type of.
namespace System.Xaml
{
    public static class NamespacePlaceholder { }
}
