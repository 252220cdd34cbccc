/*
 * Maps a relative workflow path to a new Activity, creating one by assembly and type name for the
 * single recognized path and returning null otherwise.
 */
using System.Activities;
using System;
using System.Threading.Tasks;
using Microsoft.VisualBasic;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse first, then all backslashes become slashes; a null path
            // stays null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            // Exact, case-sensitive match, so a path with any folder prefix falls through to null.
            if (relativePath == "Main.xaml")
            {
                // Unwrap turns the returned ObjectHandle into the created object.
                return (Activity)Activator.CreateInstance("CaltaRix_Main", "CaltaRix.Main").Unwrap();
            }
            return null;
        }
    }
}
