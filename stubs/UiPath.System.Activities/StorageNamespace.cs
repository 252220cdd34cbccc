// Placeholder for the namespace UiPath.Core.Activities.Storage (UiPath's storage bucket activities), which
// the workflows import but whose types they do not use.
namespace UiPath.Core.Activities.Storage
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class StorageNamespacePlaceholder
    {
    }
}
