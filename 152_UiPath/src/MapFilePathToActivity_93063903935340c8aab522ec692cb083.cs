namespace UiPath
{
  public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
  {
    public static System.Activities.Activity MapFilePathToActivity(string relativePath)
    {
      // Doubled backslashes collapse first, then all become forward slashes; null passes through
      // and matches nothing.
      relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
      if (relativePath == "Main.xaml")
      {
        // Loads "JallaDor.Main" from assembly "JallaDor_Main" by name and unwraps the handle.
        return (System.Activities.Activity)System.Activator.CreateInstance("JallaDor_Main", "JallaDor.Main").Unwrap();
      }
      return null;
    }
  }
}
