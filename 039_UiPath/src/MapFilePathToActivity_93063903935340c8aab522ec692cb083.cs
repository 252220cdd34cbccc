/*
 * Builds the workflow activity for a project-relative file path; only "Main.xaml" resolves, and
 * any other path, including null, yields null.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Collapses doubled backslashes, then turns the rest into forward slashes; a null path
            // skips the whole chain and stays null.
            relativePath = relativePath?.Replace(@"\\", @"\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Loads the type by assembly and type name, then unwraps the returned handle to
                // get a fresh instance.
                return (Activity)Activator.CreateInstance("EvdeVel_Main", "EvdeVel.Main").Unwrap();
            }
            return null;
        }
    }
}
