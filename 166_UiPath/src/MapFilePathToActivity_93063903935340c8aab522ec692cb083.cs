/*
 * Turns a relative file path into a new workflow activity; after separators are normalized, only
 * "Main.xaml" maps to one and every other path yields null.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Null passes through and ends as null; doubled backslashes collapse before single
            // ones become slashes, so a path like a, two backslashes, b becomes "a/b".
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Creates the type from its assembly and type names, then unwraps the returned
                // handle to get the activity object.
                return (System.Activities.Activity)System.Activator.CreateInstance("VelviLor_Main", "VelviLor.Main").Unwrap();
            }
            return null;
        }
    }
}
