/*
 * Maps a project-relative workflow path to a new activity instance, returning null for unknown or
 * null paths.
 */
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes become forward slashes, so "Main.xaml" matches only with no folder
            // prefix.
            relativePath = relativePath?.Replace("\\\\","\\").Replace('\\', '/');
            switch (relativePath)
            {
                case "Main.xaml":
            // Loads the type by assembly and type name and unwraps the returned handle.
            return (Activity) System.Activator.CreateInstance("RaltaZa_Main", "RaltaZa.Main").Unwrap();
                default:
                    return null;
            }
        }
    }
}
