/*
 * Maps a workflow file path to a new activity instance, returning null for any path other than
 * Main.xaml.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes become forward slashes; null input stays null and returns null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            if (relativePath == "Main.xaml")
            {
                // Loads the type by assembly and type name, then unwraps the returned handle.
                return (Activity)Activator.CreateInstance("LECTURE_COUREUR_CSV_Main", "LECTURE_COUREUR_CSV.Main").Unwrap();
            }

            return null;
        }
    }
}
