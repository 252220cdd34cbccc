/*
 * Turns a relative workflow path into a new activity, creating the Main workflow from its assembly
 * and type name.
 */
namespace UiPath {
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath) {
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml") {
                return (System.Activities.Activity)System.Activator.CreateInstance("QuateRel_Main", "QuateRel.Main").Unwrap();
            }
            // Any other path, null included, returns null.
            return null;
        }
    }
}
