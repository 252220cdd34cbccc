/*
 * Builds an activity for a relative workflow path, or returns null for any path but Main.xaml.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
	    public static Activity? MapFilePathToActivity(string relativePath)
	    {
		    // Normalizes separators to forward slashes; a null path stays null.
		    relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
			if (relativePath == "Main.xaml")
			{
				return (Activity)Activator.CreateInstance("ZenbeNo_Main", "ZenbeNo.Main")!.Unwrap()!;
			}

		    return default;
	    }
    }
}
