/*
 * Turns a workflow file path into a newly created activity instance, found by assembly and type
 * name at run time.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            if (relativePath == "Main.xaml")
            {
                return (System.Activities.Activity)System.Activator.CreateInstance("EFFACEMENT_FEUILLE_COUREUR_Main", "EFFACEMENT_FEUILLE_COUREUR.Main").Unwrap();
            }
            // Any path other than an exact, case-sensitive match of the name above returns null.
            return null;
        }
    }
}
