/*
 * Turns a relative workflow path into a new activity instance. Only "Main.xaml" is matched; any
 * other path, or null, returns null.
 */
using System;
namespace UiPath {
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath) {
            // A null path stays null. Doubled backslashes collapse first, then all become forward
            // slashes.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if ("Main.xaml" == relativePath) {
                return (System.Activities.Activity)(Activator.CreateInstance(@"JALRALOR UiPath_Intégration_code_VB_Net_Main", @"CallaTix.Main").Unwrap());
            }
            return null;
        }
    }
}
