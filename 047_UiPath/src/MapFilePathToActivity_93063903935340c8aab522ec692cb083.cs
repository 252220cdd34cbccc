/*
 * Turns a workflow path into a new activity instance, only for Main.xaml; any other path,
 * including null, yields null.
 */
using System.Activities;

namespace UiPath {
	public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
		public static Activity MapFilePathToActivity(string relativePath) {
			// Null skips both replacements; a doubled backslash collapses first, so "a\\b" becomes
			// "a/b".
			relativePath = relativePath?.Replace(@"\\", "\\").Replace('\\', '/');
			if (relativePath == @"Main.xaml") {
				return (Activity)System.Activator.CreateInstance("MelteTor_Main", "MelteTor.Main").Unwrap();
			}
			return null;
		}
	}
}
