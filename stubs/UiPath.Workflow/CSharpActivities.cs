// Placeholder for the namespace Microsoft.CSharp.Activities (the runtime's C# expression activities), which
// the workflows import but whose types they do not use.
namespace Microsoft.CSharp.Activities
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class CSharpActivitiesNamespacePlaceholder
    {
    }
}
