/*
 * Normalizes a relative path and, for the one known path, creates an activity by assembly and type
 * name; any other path returns null.
 */
namespace UiPath {
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
    public static System.Activities.Activity MapFilePathToActivity(string relativePath) {
        // Null stays null through the whole chain, and doubled backslashes collapse first, so
        // sub\\Main.xaml becomes sub/Main.xaml.
        relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
        if (relativePath == "Main.xaml")
            return (System.Activities.Activity)System.Activator.CreateInstance("DorlaVex_Main" , "DorlaVex.Main").Unwrap();
        return null;

    }

    }
}
