/*
 * Maps a relative workflow file path to a new activity instance, returning null for null or
 * unrecognized paths.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Null stays null; otherwise doubled backslashes collapse, then all backslashes become
            // slashes, so "a\\\\b" becomes "a/b". The match below is exact and case-sensitive.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == @"Main.xaml")
            {
                // Creates the type by assembly and type name, then unwraps the returned handle.
                return (System.Activities.Activity)System.Activator.CreateInstance("TorvaDex_Main", "TorvaDex.Main").Unwrap();
            }
            return null;
        }
    }
}
