/*
 * Turns a relative workflow path into a new activity instance; only Main.xaml is recognized, and
 * any other path, including null, gives null.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Null short-circuits the whole chain; doubled backslashes collapse first, then each
            // backslash becomes a slash, so a\\b and a\b both become a/b.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Creates the type by assembly and type name, then unwraps the returned handle, so
                // each call builds a fresh instance.
                return (Activity)Activator.CreateInstance("CalvoLio_Main", "CalvoLio.Main").Unwrap();
            }
            return null;
        }
    }
}
