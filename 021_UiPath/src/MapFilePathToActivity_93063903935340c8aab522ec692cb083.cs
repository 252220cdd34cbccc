using System.Activities;
using System;
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Process path to handle path separator differences across file systems and operating systems
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            
            // Only the exact relative path "Main.xaml" at the project root matches; case differs
            // or a subfolder prefix returns null.
            if (relativePath == "Main.xaml")
            {
                // Creates the activity by assembly and type name at runtime, so renaming the
                // compiled workflow breaks this lookup.
                return ((Activity) Activator.CreateInstance("RaldeTo_Main", "RaldeTo.Main").Unwrap());
            }
            
            return null;
        }
    }
}
