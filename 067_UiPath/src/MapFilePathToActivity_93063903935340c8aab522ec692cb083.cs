/*
 * Maps a workflow-relative file path to a new instance of its compiled activity, or null when
 * nothing matches.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Separators are normalized so "Main.xaml" matches however it is written; null stays
            // null and falls through.
            relativePath = relativePath?.Replace(@"\\", @"\").Replace('\\', '/');
            // Only the exact root path matches, so "sub/Main.xaml" returns null.
            if (relativePath is "Main.xaml") return ((Activity)Activator.CreateInstance("MongoDB_02_Listage_collections_BDD_MongoDB_melletia_Main", "MongoDB_02_Listage_collections_BDD_MongoDB_melletia.Main")?.Unwrap());
            return null;
        }
    }
}
