/*
 * Creates a workflow activity for the path "Main.xaml" and returns null for any other path.
 */
namespace UiPath {
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes become forward slashes; a null path stays null and ends with null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Creates the type by assembly and type name, then unwraps and casts it to
                // Activity.
                return (System.Activities.Activity)System.Activator.CreateInstance("ObveDex_Main", "ObveDex.Main").Unwrap();
            }
            return default;
        }
    }
}
