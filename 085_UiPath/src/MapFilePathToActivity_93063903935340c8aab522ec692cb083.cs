/*
 * Maps a workflow file path to a new activity instance, creating one only for the root Main.xaml
 * file.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse first, then every backslash becomes a forward slash; a
            // null path stays null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // CreateInstance loads the type by assembly and type name and returns a handle,
                // which Unwrap turns into the object.
                return (System.Activities.Activity)System.Activator.CreateInstance("PelleNia_Main", "PelleNia.Main").Unwrap();
            }
            // Null and any other path, including Main.xaml inside a folder, yield null.
            return null;
        }
    }
}
