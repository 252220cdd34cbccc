/*
 * Turns a relative workflow path into a fresh activity instance, or null for any unknown path.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes, doubled or single, become slashes before matching; a null path stays
            // null and returns null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                return ((System.Activities.Activity)(System.Activator.CreateInstance("PriviTia_Main", "PriviTia.Main").Unwrap()));
            }
            else
            {
                return null;
            }
        }
    }
}
