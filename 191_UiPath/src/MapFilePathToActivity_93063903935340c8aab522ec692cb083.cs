/*
 * Turns a workflow file path into a new instance of the matching compiled activity type, or null
 * when no type is known for that path.
 */
namespace UiPath
{
    using System;
    using System.Net.Http;
    using System.Net.Http.Headers;
    using System.Threading.Tasks;
    using UiPath.CodedWorkflows;
    using UiPath.Core;
    using UiPath.Core.Activities.Storage;
    using UiPath.Excel;
    using UiPath.Excel.Activities;
    using UiPath.Excel.Activities.API;
    using UiPath.Excel.Activities.API.Models;
    using UiPath.Orchestrator.Client.Models;
    using UiPath.Testing;
    using UiPath.Testing.Activities.Savedatatabletoexcel_v2.Enums;
    using UiPath.Testing.Activities.TestData;
    using UiPath.Testing.Activities.TestDataQueues.Enums;
    using UiPath.Testing.Enums;
    using UiPath.UIAutomationNext.API.Contracts;
    using UiPath.UIAutomationNext.API.Models;
    using UiPath.UIAutomationNext.Enums;
    using System;
    using System.Activities;
    using Core = global::UiPath.Core;
    using System.Diagnostics;
    using System.Diagnostics.CodeAnalysis;

public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
{
    public static Activity MapFilePathToActivity(string relativePath)
    {
            // Doubled backslashes collapse first, then each backslash becomes a slash, so
            // "Sub\\\\Main.xaml" becomes "Sub/Main.xaml"; null short-circuits the whole chain and
            // stays null.
            relativePath = relativePath?.Replace("\\\\","\\").Replace('\\', '/');
        // Exact, case-sensitive match against the normalized path.
        if (relativePath == @"Main.xaml")
        {
            // Creates the type by assembly and type name; Unwrap takes the object out of the
            // returned handle.
            return (Activity)Activator.CreateInstance("MongoDB_04_Listage_collection_voiture_BDD_MongoDB_voitures_sport_Main","MongoDB_04_Listage_collection_voiture_BDD_MongoDB_voitures_sport.Main").Unwrap();
        }
            // Null input and any unmatched path reach here.
            return null;
    }
}
}
