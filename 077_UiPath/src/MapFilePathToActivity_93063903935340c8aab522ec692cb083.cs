/*
 * Normalizes a relative path to forward slashes and, only for "Main.xaml", creates an activity
 * instance by assembly and type name; other paths give null.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {

            // Null input stays null, since the null-conditional skips both replacements.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // CreateInstance returns an ObjectHandle, so Unwrap is needed before the cast.
                return (System.Activities.Activity)System.Activator.CreateInstance("ObviVia_Main", "ObviVia.Main").Unwrap();
            }
            return null;
        }
    }
}
