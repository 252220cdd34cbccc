/*
 * Maps a workflow file's relative path to a new instance of its compiled activity, returning null
 * for any other path.
 */
namespace UiPath
{
    using System.Activities;

    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
    	public static Activity MapFilePathToActivity(string relativePath)
    	{
    		// Doubled backslashes collapse to one, then every backslash becomes a forward slash; a
    		// null path stays null and ends at the final return.
    		relativePath = relativePath?.Replace("\\\\", @"\").Replace('\\', '/');
    		if (relativePath == "Main.xaml")
    		{
    			// Matching is exact and case-sensitive; the type is loaded by assembly and type
    			// name, then unwrapped from its handle.
    			return (Activity)System.Activator.CreateInstance("COMPTAGE_ENREGISTREMENTS_COUREUR_Main", "COMPTAGE_ENREGISTREMENTS_COUREUR.Main").Unwrap();
    		}
    		return null;
    	}
    }
}
