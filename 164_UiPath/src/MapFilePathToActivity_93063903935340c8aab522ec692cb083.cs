namespace UiPath
{
    using System;
    using System.Activities;
    using System.Runtime;
    using System.Runtime.Collections;
    using System.Runtime.Diagnostics;
    using System.Net.Mail;
    using UiPath.Robot.Activities;
    using System.Activities.Expressions;
    using System.Activities.Statements;
    using System.Activities.XamlIntegration;
    using System.Xml.Serialization;
    using System.Diagnostics;
    using System.Activities.Validation;
    using UiPath.Core;
    using UiPath.Core.Activities.Storage;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using UiPath.DesktopWorkflows.Activities;
    
    /// <summary>
    /// Provides functionality to map file paths to corresponding activity instances.
    /// </summary>
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes collapse first, then every backslash becomes a forward slash, so
            // "Main.xaml" arrives unchanged and any "sub\\Main.xaml" becomes "sub/Main.xaml". A
            // null path stays null and falls through to return null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            
            // The match is exact and case-sensitive; only the root "Main.xaml" maps, and a nested
            // Main.xaml does not.
            if (relativePath == "Main.xaml")
            {
                // Loads the "BelmeVan_Main" assembly by name at runtime, so a missing assembly or
                // type throws instead of returning null.
                return (System.Activities.Activity)Activator.CreateInstance("BelmeVan_Main", "BelmeVan.Main").Unwrap();
            }
            return null;
        }
    }
}
