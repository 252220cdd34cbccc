/*
 * Turns a workflow's relative file path into a new activity instance, returning null for anything
 * except Main.xaml.
 */
using System;
using System.Activities;
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Backslashes become forward slashes, so only a root-level Main.xaml matches; a null
            // path stays null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Creates the type by assembly and type name, then unwraps the handle.
                return (Activity)Activator.CreateInstance("GarmeTo_Main", "GarmeTo.Main").Unwrap();
            }
            return null;
        }
    }
}
