/*
 * Turns a relative workflow path into a new activity instance; after slash normalization, only
 * "Main.xaml" maps to one, and anything else yields null.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse first, then each remaining one becomes "/", so "a\\\\b"
            // becomes "a/b"; null passes through unchanged.
            relativePath = relativePath?.Replace("\\\\", @"\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Each call loads the type by assembly and type name and unwraps a fresh instance.
                return (System.Activities.Activity)System.Activator.CreateInstance("FenmeVio_Main", "FenmeVio.Main").Unwrap();
            }
            return null;
        }
    }
}
