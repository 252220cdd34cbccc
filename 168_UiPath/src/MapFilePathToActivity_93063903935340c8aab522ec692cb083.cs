/*
 * Maps a workflow file path to a new activity instance, creating one only for the root path
 * "Main.xaml" and returning null otherwise.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Null stays null and falls through to return null; backslashes become forward
            // slashes, so "sub\Main.xaml" becomes "sub/Main.xaml" and does not match.
            relativePath = relativePath?.Replace(@"\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                return (Activity)Activator.CreateInstance("CyviRa_Main", "CyviRa.Main").Unwrap();
            }
            return null;
        }
    }
}
