using System;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        /// <summary>
        /// Maps the provided file relative path to a new instance of the actual activity
        /// </summary>
        /// <param name="relativePath">File relative path (the same as specified in the project.json)</param>
        /// <returns>System.Activities.Activity</returns>
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse first, then the rest become forward slashes, so
            // "Main.xaml" matches however the path was escaped. A null path stays null and returns
            // null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // The activity type is looked up by assembly and type name at run time and then
                // unwrapped.
                return (System.Activities.Activity)Activator.CreateInstance("NorbeRo_Main", "NorbeRo.Main").Unwrap();
            }

            // Any path not listed yields null.
            return null;
        }
    }
}
