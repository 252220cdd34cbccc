/*
 * Maps a workflow file path to a new instance of its compiled activity, or null when the path is
 * unknown.
 */
using System;
using UiPath.Core;
using UiPath.Core.Activities.Storage;
using UiPath.Shared.Activities;
using Activity = System.Activities.Activity;
using ActivityBuilder = System.Activities.ActivityBuilder;

#pragma warning disable


namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Null stays null; otherwise "a\\Main.xaml" becomes "a/Main.xaml".
            relativePath = relativePath?.Replace(@"\\", @"\").Replace('\\', '/');

            if (relativePath == "Main.xaml")
            {
                // Unwrap takes the object out of the handle; "as" gives null if it is not an
                // Activity.
                return Activator.CreateInstance("JaldeVel_Main", "JaldeVel.Main").Unwrap() as Activity;
            }

            return null;
        }
    }
}
