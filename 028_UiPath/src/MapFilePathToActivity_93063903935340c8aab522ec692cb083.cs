/*
 * Maps one known workflow file path to a new activity instance, creating it by type and assembly
 * name at run time.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Collapses doubled backslashes, then turns the rest into forward slashes; a null path
            // stays null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Composant_PGCD.xaml")
            {
                return (Activity)Activator.CreateInstance("BraroTro_Composant_PGCD", "BraroTro.Composant_PGCD").Unwrap();
            }

            // Any other path, null included, gives null.
            return null;
        }
    }
}
