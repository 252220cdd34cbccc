/*
 * Maps a workflow file path to a new activity instance; only "Main.xaml" matches, and any other
 * path or null returns null.
 */
using System;
using System.Activities;
using System.Activities.XamlIntegration;

namespace UiPath
{
public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
{
public static Activity MapFilePathToActivity(string relativePath)
{
    // Doubled backslashes collapse first and the rest become slashes, so a\\b becomes a/b; a null
    // path skips both calls.
    relativePath = relativePath?.Replace(@"\\", @"\").Replace('\\', '/');
if (relativePath == "Main.xaml")
{
    // Creates the type by assembly and type name, then unwraps the returned handle.
    return (Activity)Activator.CreateInstance(
        "ZalteRex_Main",
        "ZalteRex.Main"
    ).Unwrap();
}

    return null;
}
}
}
