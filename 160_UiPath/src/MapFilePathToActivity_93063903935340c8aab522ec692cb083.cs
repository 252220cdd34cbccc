/*
 * Maps a relative workflow path to a new activity instance, created by assembly and type name;
 * only Main.xaml matches, and other paths give null.
 */
namespace UiPath 
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes become forward slashes, so the exact match below is
            // separator-independent; null stays null and falls through to return null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
                return (System.Activities.Activity)System.Activator.CreateInstance("SolroRix_Main", "SolroRix.Main").Unwrap();

            return null;
        }
    }
}
