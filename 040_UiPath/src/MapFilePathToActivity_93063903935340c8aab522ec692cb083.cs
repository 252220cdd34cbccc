/*
 * Maps a workflow path to a new activity instance, creating the Main workflow by assembly and type
 * name only for "Main.xaml".
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            //replaces \\ with / to ensure correct string compare
            relativePath = relativePath?.Replace(@"\\", "\\").Replace('\\', '/');
            // Ordinal, case-sensitive match, so "main.xaml" or "sub/Main.xaml" fall through.
            if(relativePath == @"Main.xaml")
            {
                //Main.xaml
                return (Activity)Activator.CreateInstance(@"MongoDB_02_Listage_collections_BDD_MongoDB_voitures_sport_Main", "MongoDB_02_Listage_collections_BDD_MongoDB_voitures_sport.Main").Unwrap();
            }
            // Null input also ends here.
            return null;
        }
    }
}
