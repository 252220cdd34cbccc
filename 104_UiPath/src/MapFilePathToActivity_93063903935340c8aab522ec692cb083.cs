/*
 * Maps a relative path to a newly created workflow activity, matching only Main.xaml and returning
 * null otherwise.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes become forward slashes; a null path passes through unchanged and yields
            // null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Loads the named assembly and unwraps a fresh instance built by its parameterless
                // constructor.
                return (System.Activities.Activity)System.Activator.CreateInstance("TelvoLor_Main", "TelvoLor.Main").Unwrap();
            }
            return null;
        }
    }
}
