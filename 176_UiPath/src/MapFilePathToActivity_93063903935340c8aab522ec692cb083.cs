/*
 * Turns a project-relative path into a new workflow activity, recognizing only Main.xaml and
 * returning null for any other or null path.
 */
namespace UiPath {
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath) {
            // Doubled backslashes collapse to one, then every backslash becomes a slash, so a path
            // with two backslashes between "a" and "b" becomes "a/b".
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml") {
                return (System.Activities.Activity)System.Activator.CreateInstance("CalvaLia_Main", "CalvaLia.Main").Unwrap();
            }
            return null;
        }
    }
}
