/*
 * Maps a workflow file path to a new activity instance, built only for Main.xaml; every other
 * path, including null, yields null.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse first, then each backslash becomes a forward slash, so
            // "Sub\\Main.xaml" becomes "Sub/Main.xaml" and does not match.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // The assembly name and type name are resolved at runtime, and Unwrap returns the
                // created object from its handle.
                return (Activity)Activator.CreateInstance("OblaLin_Main", "OblaLin.Main").Unwrap();
            }
            return null;
        }
    }
}
