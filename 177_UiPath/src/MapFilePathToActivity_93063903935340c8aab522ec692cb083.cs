/*
 * Turns a relative workflow file path into a new activity instance, and returns null for any path
 * it does not recognize.
 */
namespace UiPath
{
    using System;
    using System.Activities;

    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // The null-conditional skips the whole chain for null; otherwise "a\\\\b" becomes
            // "a\\b" and then "a/b", so separators compare uniformly.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            // The match is exact and case-sensitive, so "main.xaml" or "Sub/Main.xaml" fall
            // through to null.
            if (relativePath == "Main.xaml")
            {
                // Activator loads the type by assembly and type name and returns a handle, and
                // Unwrap yields the created object.
                return (Activity)Activator.CreateInstance("MongoDB_03_Main", "MongoDB_03.Main").Unwrap();
            }

            return null;
        }
    }
}
