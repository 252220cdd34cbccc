/*
 * Maps a relative workflow path to a new activity instance, returning null for any path other than
 * Main.xaml.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes become forward slashes so either separator style matches; a null path
            // stays null and returns null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                return (System.Activities.Activity)System.Activator.CreateInstance("ZenreLin_Main", "ZenreLin.Main").Unwrap();
            }
            return null;
        }
    }
}
