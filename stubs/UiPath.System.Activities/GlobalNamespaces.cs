// Placeholders for the namespaces GlobalVariablesNamespace and GlobalConstantsNamespace, which UiPath Studio
// generates in every project and the workflows import; the workflows here use no global variable or constant.
namespace GlobalVariablesNamespace
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class GlobalVariablesNamespacePlaceholder
    {
    }
}

namespace GlobalConstantsNamespace
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class GlobalConstantsNamespacePlaceholder
    {
    }
}
