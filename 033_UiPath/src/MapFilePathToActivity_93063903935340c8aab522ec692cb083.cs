/*
 * Maps a relative workflow path to a new activity instance, and only "Main.xaml" resolves.
 */
namespace UiPath {
    using System.Activities;
    
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
        public static Activity MapFilePathToActivity(string relativePath) {
            // Collapses doubled backslashes, then turns backslashes into "/". A null path stays
            // null and returns null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml") {
                // Creates the type from its assembly and type names, then unwraps the returned
                // handle.
                return (Activity)System.Activator.CreateInstance("TeldeNex_Main", "TeldeNex.Main").Unwrap();
            }
            else {
                return null;
            }
        }
    }
}
