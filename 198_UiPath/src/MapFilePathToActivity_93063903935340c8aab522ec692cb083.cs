/*
 * Turns a workflow file path into a new activity instance, recognizing only Main.xaml and
 * returning null for every other path.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes, then single ones, become forward slashes; a null path skips the
            // whole chain and ends up returning null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            if (relativePath == "Main.xaml")
            {
                return (System.Activities.Activity)System.Activator.CreateInstance("BravaVio_Main", "BravaVio.Main").Unwrap();
            }

            return null;
        }
    }
}
