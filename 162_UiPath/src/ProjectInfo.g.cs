using System;
using System.Activities;

namespace UiPath;

public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
{
    public static Activity MapFilePathToActivity(string relativePath)
    {
        relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

        if (relativePath == "Main.xaml")
            return (Activity)Activator
                .CreateInstance("NorriNia_Main", "NorriNia.Main")
                .Unwrap();

        return null;
    }
}
