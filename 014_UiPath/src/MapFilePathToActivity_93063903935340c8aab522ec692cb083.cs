/*
 * Maps a relative workflow path to a new Activity, creating one only for a root-level Main.xaml
 * and returning null for anything else.
 */
using System;
using System.Activities;


namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Null input stays null here, and doubled backslashes collapse before all become
            // slashes, so a nested path such as "sub/Main.xaml" never matches.
            relativePath = relativePath ?.Replace(@"\\",@"\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                return (Activity)Activator.CreateInstance("RaltaTix_Main", "RaltaTix.Main").Unwrap();
            }

            return null;
        }
    }
}
