/*
 * Maps a relative file path to a newly created activity; only the root Main.xaml matches, and any
 * other path, null included, yields null.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Collapses doubled backslashes, then uses forward slashes, so "sub\\Main.xaml"
            // becomes "sub/Main.xaml" and doesn't match; null skips both steps.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Loads the type by assembly and type name, then unwraps the returned handle into
                // the actual instance.
                return (Activity)Activator.CreateInstance("DorsaTia_Main", "DorsaTia.Main").Unwrap();
            }

            return null;
        }
    }
}
