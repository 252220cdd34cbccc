/*
 * Maps a project-relative path to a new activity instance; any path other than Main.xaml,
 * including null, yields null.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Null skips the whole chain, and paired backslashes collapse before all become
            // slashes, so a\\b turns into a/b.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            if (relativePath == "Main.xaml")
            {
                // The instance is created from assembly and type names, and its handle must be
                // unwrapped to get the object.
                return (System.Activities.Activity)System.Activator.CreateInstance("GartaTro_Main", "GartaTro.Main").Unwrap();
            }
            
            return null;
        }
    }
}
