/*
 * Turns a relative workflow path into a new activity instance, or null when the path is
 * unrecognized.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse, then every backslash becomes a slash; null stays null
            // and returns null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // CreateInstance returns a handle; Unwrap yields the object that is cast.
                return (System.Activities.Activity)System.Activator.CreateInstance("ElnoZa_Main", "ElnoZa.Main").Unwrap();
            }
            return null;
        }
    }
}
