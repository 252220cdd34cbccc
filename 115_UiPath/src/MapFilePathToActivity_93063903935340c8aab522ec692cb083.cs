#pragma warning disable CS1591
namespace UiPath {
public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
{
    public static System.Activities.Activity MapFilePathToActivity(string relativePath)
    {
        // Doubled backslashes collapse first, then all backslashes become forward slashes, so
        // "Main.xaml" matches however it was written.
        relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
        if (relativePath == @"Main.xaml")
        {
            // Loads "SolneTor.Main" from assembly "SolneTor_Main" by name and unwraps the handle
            // into an Activity instance.
            return (System.Activities.Activity)System.Activator.CreateInstance("SolneTor_Main", "SolneTor.Main").Unwrap();
        }
        // Null or unmatched paths return null rather than throwing.
        return default;
    }
}
}
