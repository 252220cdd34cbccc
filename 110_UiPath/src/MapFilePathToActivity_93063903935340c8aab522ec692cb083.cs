/*
 * Turns a relative file path into a new workflow activity instance, returning null for any path it
 * does not recognize.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Normalize backslashes
            relativePath = relativePath?.Replace("\\\\", @"\").Replace('\\', '/');

            // Matching is exact and case-sensitive, so "sub\Main.xaml" (normalized to
            // "sub/Main.xaml") returns null.
            if (relativePath == "Main.xaml")
                return (Activity)Activator.CreateInstance("LanvaZo_Main", "LanvaZo.Main").Unwrap();

            return null;
        }
    }
}
