/*
 * Turns a relative workflow path into a new instance of its matching activity type, or returns
 * null when no path matches.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse before all backslashes become slashes; a null path
            // stays null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            if (relativePath == @"Main.xaml") { return (System.Activities.Activity)System.Activator.CreateInstance("RenneRio_Main", @"RenneRio.Main").Unwrap(); }

            return null;
        }
    }
}
