/*
 * Maps a workflow file path to a new activity instance, returning one only for Main.xaml and null
 * for any other path.
 */
namespace UiPath
{
	using System;
	using System.CodeDom;

	public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
	{
		public static global::System.Activities.Activity MapFilePathToActivity(string relativePath)
		{
			// Doubled backslashes collapse to one and all backslashes become slashes before
			// matching; a null path stays null and falls through to null.
			relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
			if (relativePath == "Main.xaml")
			{
				return (global::System.Activities.Activity)System.Activator.CreateInstance("WelroLio_Main", "WelroLio.Main").Unwrap();
			}
			return null;
		}
	}
}
