/*
 * Maps a relative workflow file path to a new activity instance; only "Main.xaml" is recognized,
 * and any other path returns null.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes become forward slashes, and a null path stays null through the whole
            // chain.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            // The match is exact and case-sensitive, so "main.xaml" returns null.
            if (relativePath == "Main.xaml")
                return (Activity) Activator.CreateInstance("TorreTo_Main", "TorreTo.Main").Unwrap();

            return null;
        }
    }
}
