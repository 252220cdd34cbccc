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
            // Collapses doubled backslashes, then turns backslashes into forward slashes; null
            // input stays null and falls through to return null.
            relativePath = relativePath?.Replace(@"\\", @"\").Replace('\\', '/');
            if (relativePath == @"Main.xaml")
            {
                // Activator.CreateInstance returns an ObjectHandle, which Unwrap turns into the
                // created object.
                return (Activity)Activator.CreateInstance(@"ZalbeRa_Main", @"ZalbeRa.Main").Unwrap();
            }
            return null;
        }

    }
}
