/*
 * Turns a relative workflow path into a new activity instance: the path's separators are
 * normalized, and only "Main.xaml" yields an object, built by name; anything else gives null.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes are collapsed before all backslashes become slashes, so "a\\b"
            // ends as "a/b"; a null path stays null and falls through to return null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // CreateInstance returns a handle, and Unwrap yields the created object for the
                // cast.
                return (System.Activities.Activity)System.Activator.CreateInstance("QuadaRa_Main", "QuadaRa.Main").Unwrap();
            }
            return null;
        }
    }
}
