/*
 * Maps a workflow path to a new activity, matching only a root-level "Main.xaml" and returning
 * null otherwise.
 */
using System;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // A null path skips the whole chain and yields null; "a\\b" becomes "a/b".
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Unwrap turns the handle returned by CreateInstance into the activity.
                return (System.Activities.Activity)Activator.CreateInstance("TaldeTix_Main", "TaldeTix.Main").Unwrap();
            }
            return null;
        }
    }
}
