/*
 * Maps a workflow file path to an activity instance; only the root path Main.xaml yields one,
 * while any other path, or null, yields null.
 */
using System;
using System.Activities;
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Separators become forward slashes, so any path inside a folder never equals
            // Main.xaml.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml") {
                return (Activity)Activator.CreateInstance("NorriTix_Main", "NorriTix.Main").Unwrap();
            }

            return null;
        }
    }
}
