// Placeholder for the namespace UiPath.Platform.ObjectLibrary (UiPath's object repository), which a
// workflow imports but whose types it does not use.
namespace UiPath.Platform.ObjectLibrary
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class ObjectLibraryNamespacePlaceholder
    {
    }
}
