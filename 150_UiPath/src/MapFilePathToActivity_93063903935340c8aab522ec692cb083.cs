/*
 * Turns a workflow file path into a new activity instance, returning null for any path except
 * Main.xaml.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath) {
            // Null input stays null; separators become forward slashes.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml") {
                return (System.Activities.Activity)System.Activator.CreateInstance("CyreNia_Main", "CyreNia.Main").Unwrap();
            }
            return null;
        }
    }
}
