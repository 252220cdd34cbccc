/*
 * Turns a relative workflow path into a new activity instance, returning null for any path other
 * than Main.xaml.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse and all become forward slashes, so "Main.xaml" still
            // matches; null input stays null and returns null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                return (Activity) Activator.CreateInstance("AllaRix_Main", "AllaRix.Main").Unwrap();
            }
            return null;
        }
    }
}
