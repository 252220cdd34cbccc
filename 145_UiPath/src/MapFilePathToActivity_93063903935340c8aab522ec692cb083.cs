/*
 * Maps a workflow file path to a new activity instance, returning null for any path other than
 * exactly "Main.xaml".
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity? MapFilePathToActivity(string relativePath)
        {
            // A null path short-circuits the whole chain and stays null, while a doubled backslash
            // such as "a\\\\b" becomes "a/b".
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            if (relativePath == "Main.xaml")
            {
                return (Activity)Activator.CreateInstance("LorriVex_Main", "LorriVex.Main").Unwrap();
            }

            return null;
        }
    }
}
