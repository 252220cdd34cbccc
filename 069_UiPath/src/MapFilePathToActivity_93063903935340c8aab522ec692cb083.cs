/*
 * Maps a workflow file path to a new activity instance, returning null for any unrecognised path.
 */
using System;
using UiPath.Core;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes, doubled or single, become forward slashes; a null path reaches the
            // default case and returns null.
            switch(relativePath?.Replace("\\\\","\\").Replace('\\','/'))
            {
                
                case "Main.xaml":
                    return (System.Activities.Activity)System.Activator.CreateInstance("ZalvoRa_Main", "ZalvoRa.Main").Unwrap();
                default:
                    return null;
            }
        }
    }
}
