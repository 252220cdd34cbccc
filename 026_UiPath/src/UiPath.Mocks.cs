using System.Activities;

namespace UiPath;

public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
{
    /// <summary>
    /// Maps project file paths to their corresponding Activity types.
    /// </summary>
    public static Activity MapFilePathToActivity(string relativePath)
    {
        // Doubled backslashes collapse first, then each backslash becomes a slash, so "a\\\\b" and
        // "a\\b" both yield "a/b"; null passes through.
        relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
        if (relativePath == @"Main.xaml")
        {
            return (Activity)System.Activator.CreateInstance(assemblyName: @"MineRix_Main", typeName: @"MineRix.Main").Unwrap();
        }

        // Any other path, including null, yields null.
        return null;
    }
}
