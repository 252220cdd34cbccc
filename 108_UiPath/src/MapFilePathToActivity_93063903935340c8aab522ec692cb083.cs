/*
 * Maps a relative path to a new activity instance, creating one only for "Main.xaml" and returning
 * null for any other or null path.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Normalizes separators so "Main.xaml" is compared in one form; a null path stays
            // null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Loads the named assembly and type, then unwraps the returned handle.
                return (Activity)Activator.CreateInstance("ZenroRix_Main", "ZenroRix.Main").Unwrap();
            }
            return default;
        }
    }
}
