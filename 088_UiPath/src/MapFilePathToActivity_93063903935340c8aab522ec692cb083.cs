/*
 * Maps a relative workflow path to a newly created activity, returning null for any path other
 * than Main.xaml.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Null stays null through the chain, and separators become forward slashes, so
            // "sub\Main.xaml" turns into "sub/Main.xaml" and does not match.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            if (relativePath == "Main.xaml")
            {
                // CreateInstance loads the type by assembly and type name and returns a handle,
                // which Unwrap turns into the object.
                return (System.Activities.Activity)System.Activator.CreateInstance("BelneTro_Main", "BelneTro.Main").Unwrap();
            }

            return null;
        }
    }
}
