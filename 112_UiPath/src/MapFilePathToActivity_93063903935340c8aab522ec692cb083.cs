/*
 * Turns a relative workflow path into a newly created activity, recognizing only "Main.xaml" after
 * its slashes are normalized.
 */
[assembly: System.Reflection.AssemblyVersionAttribute("1.0.0.0")]

namespace UiPath {

    
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
        
        public static System.Activities.Activity MapFilePathToActivity(string relativePath) {
            // A null path stays null through the whole chain, so it matches nothing and returns
            // null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if ((relativePath == "Main.xaml")) {
                // CreateInstance returns an ObjectHandle, and Unwrap yields the activity object.
                return ((System.Activities.Activity)(System.Activator.CreateInstance("MongoDB_02_Main", "MongoDB_02.Main").Unwrap()));
            }
            return null;
        }
    }
}
