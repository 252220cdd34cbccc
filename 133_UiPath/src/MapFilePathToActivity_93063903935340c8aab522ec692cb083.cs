/*
 * Turns a relative file path into a new activity instance after normalizing its separators,
 * returning null for any path other than Main.xaml.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // A null path stays null through this chain, so it reaches the final null return.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == @"Main.xaml") return (Activity)Activator.CreateInstance("Python sample_Main", "Python_sample.Main").Unwrap();
            return null;
        }
    }
}
