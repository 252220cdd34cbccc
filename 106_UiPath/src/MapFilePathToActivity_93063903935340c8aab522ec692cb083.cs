/*
 * Maps a workflow's relative path to a new activity instance, recognising only the root
 * "Main.xaml".
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Collapses doubled backslashes and converts the rest to forward slashes, so
            // "Sub\\Main.xaml" becomes "Sub/Main.xaml"; null stays null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Loads the type by assembly and type name, then unwraps the returned handle to
                // get the object.
                return (System.Activities.Activity)
                    System.Activator.CreateInstance
                        (
                            "GalmeZa_Main",
                            "GalmeZa.Main"
                        ).Unwrap();
            }
            // Any other path, nested ones included, yields null.
            return null;
        }
    }
}
