/*
 * Turns a workflow's relative path into a new activity instance, created by reflection from an
 * assembly name and a type name.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
			if (relativePath == "Main.xaml") {
				return (Activity)Activator.CreateInstance("EFFACEMENT_CONTENU_FEUILLE_COUREUR_Main", "EFFACEMENT_CONTENU_FEUILLE_COUREUR.Main").Unwrap();
			}
            // Any other path, including null or one that differs only in letter case, yields null.
            return null;
        }
    }
}
