/*
 * Maps a workflow file path to a new activity instance, recognizing only Main.xaml.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse, then all become forward slashes; null stays null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml") return (System.Activities.Activity)System.Activator.CreateInstance("FenteRia_Main", "FenteRia.Main").Unwrap();
            // Any other path yields null.
            return null;
        }
    }
}
