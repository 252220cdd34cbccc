/*
 * Builds a new activity for a workflow file path; only "Main.xaml" maps to one, and any other path
 * or null returns null.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes become forward slashes, and a null path stays null through the whole
            // chain.
            relativePath = relativePath?.Replace("\\\\","\\").Replace('\\','/');
            if (relativePath == "Main.xaml")
            {
                // CreateInstance returns a handle, which Unwrap turns into the object before the
                // cast.
                return (System.Activities.Activity)System.Activator.CreateInstance("IxnoLia_Main", "IxnoLia.Main").Unwrap();
            }
            return null;
        }
    }
}
