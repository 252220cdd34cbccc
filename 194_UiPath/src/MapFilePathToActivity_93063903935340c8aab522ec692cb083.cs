/*
 * Turns a workflow file path into a new activity instance by reflection. Only the exact path
 * "Main.xaml" is recognised; any other path, including null, gives null.
 */
using System;
using System.Activities;
using System.Activities.Statements;
using System.Activities.Validation;
using System.Activities.XamlIntegration;
using System.Diagnostics;
using System.Net.Mail;
using UiPath.Core;
using UiPath.Core.Activities.Storage;
using UiPath.Excel;
using UiPath.Excel.Activities;
using UiPath.Excel.Activities.API;
using UiPath.Excel.Activities.API.Models;
using UiPath.Excel.Activities.Design.DataTableProperty;
using UiPath.Excel.Activities.Design.Validators;
using UiPath.Excel.Activities.Design.ValueConverters;
using UiPath.Excel.Activities.Design.Views.ExcelApplicationScopeProperties;
using UiPath.Mail;
using UiPath.Mail.Activities.Api;
using UiPath.Orchestrator.Client.Models;
using UiPath.UIAutomationNext.API.Contracts;
using UiPath.UIAutomationNext.API.Models;
using UiPath.UIAutomationNext.Enums;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // The null-conditional stops the whole chain on null input. Doubled backslashes are
            // collapsed first, then every backslash becomes a forward slash.
            relativePath = relativePath?.Replace(@"\\", @"\").Replace('\\', '/');
            // Case-sensitive exact comparison, so "Flows/Main.xaml" or "main.xaml" do not match.
            if (relativePath == @"Main.xaml")
            {
                // Loads the named assembly and builds the type with its parameterless constructor.
                System.Runtime.Remoting.ObjectHandle handler = Activator.CreateInstance("COMPTAGE_NOMBRE_FEUILLES_Main", @"COMPTAGE_NOMBRE_FEUILLES.Main");
                Activity activity;
                // The cast throws if the created object is not an Activity.
                activity = (Activity)handler.Unwrap();
                return activity;
            }
            return default;
        }
    }
}
