/*
 * Maps a workflow file path to a new activity instance, returning one only for Main.xaml.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Collapses doubled backslashes, then turns backslashes into forward slashes; a null
            // path stays null and falls through to null.
            relativePath = relativePath?.Replace(@"\\", @"\")
                .Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Loads the type by assembly and type name, then unwraps the returned handle.
                return (Activity)Activator.CreateInstance("ObleRix_Main", "ObleRix.Main").Unwrap();
            }
            return null;
        }
    }

}
