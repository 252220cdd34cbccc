/*
 * Turns a workflow file path into a new activity instance, recognizing only Main.xaml.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse to one, then every backslash becomes a forward slash;
            // null passes through.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                return (Activity)Activator.CreateInstance("MiteTro_Main", "MiteTro.Main").Unwrap();
            }

            // A null path or any other path yields no activity.
            return null;
        }
    }
}
