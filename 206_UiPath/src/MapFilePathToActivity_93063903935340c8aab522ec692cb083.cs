/*
 * Turns a relative file path into a new workflow activity instance; only Main.xaml is recognized.
 */
namespace UiPath {
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath) {
            // Doubled backslashes collapse to one, then all become forward slashes; a null path
            // stays null and returns null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml") {
                // Loads the type by assembly and type name, unwrapping the returned object handle.
                return (System.Activities.Activity)System.Activator.CreateInstance("BrileRex_Main", "BrileRex.Main").Unwrap();
            }
            return null;
        }
    }
}
