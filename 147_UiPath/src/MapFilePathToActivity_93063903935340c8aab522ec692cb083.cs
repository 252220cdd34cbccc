/*
 * Maps a relative workflow path to a new activity instance; only Main.xaml is recognized, and any
 * other path yields null.
 */
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse to one, then every backslash becomes a slash; a null
            // path stays null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml") return (Activity)System.Activator.CreateInstance("SolvaVio_Main", "SolvaVio.Main")?.Unwrap();
            return null;
        }
    }
}
