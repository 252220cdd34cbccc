namespace UiPath;
using System;
using System.Activities;

public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
{
    /// <summary>
    ///Map a relative file path to an activity type
    /// </summary>
    public static System.Activities.Activity? MapFilePathToActivity(string? relativePath)
    {
        // normalize backslashes to forward slashes and remove duplicates
        relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

        // Both slash styles match the same case, e.g. "Main.xaml" only; a null path matches no
        // case and returns null.
        switch (relativePath)
        {
            case "Main.xaml" :
            // Each call creates a new instance, loaded by assembly and type name.
            return (System.Activities.Activity)Activator.CreateInstance("SyteFen_Main", "SyteFen.Main")!.Unwrap();
        }
        return null;
    }
}
