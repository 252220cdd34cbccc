/*
 * Maps a relative workflow file path to a new activity instance, creating the Main workflow type
 * by name for "Main.xaml" and returning null otherwise.
 */
using System;
using System.Threading.Tasks;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Normalizes separators so "sub\\Main.xaml" becomes "sub/Main.xaml"; a null path stays
            // null.
            relativePath = relativePath?.Replace(@"\\", "\\").Replace('\\', '/');
            
            // Main.xaml
            if (relativePath == @"Main.xaml")
            {
                return (Activity)Activator.CreateInstance("LISATE_NOMS_FEUILLES_Main", "LISATE_NOMS_FEUILLES.Main").Unwrap();
            }
            return null;
        }
    }
}
