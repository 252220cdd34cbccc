using System;
using System.Activities;

namespace UiPath {
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath) { 
            // Doubled backslashes collapse first, then all become forward slashes, so "a\\\\b" and
            // "a\\b" both match "a/b"; null passes through as null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath=="Main.xaml") {
                // Loads the type by name from assembly "NorlaLio_Main" at run time; Unwrap turns
                // the returned ObjectHandle into the activity.
                return (System.Activities.Activity)System.Activator.CreateInstance("NorlaLio_Main", "NorlaLio.Main").Unwrap();
            }
            return null;
        }
    }
}
