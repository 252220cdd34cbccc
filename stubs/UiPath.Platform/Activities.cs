// Stand-in for the UiPath.Platform.Activities namespace, which the connector workflows import but
// use no type of.
namespace UiPath.Platform.Activities
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class PlatformActivity
    {
    }
}
