using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Threading.Tasks;
using UiPath.Activities.Contracts;
using UiPath.CodedWorkflows;
using UiPath.CodedWorkflows.Interfaces;
using UiPath.Core;
using UiPath.Core.Activities.Storage;
using UiPath.Excel;
using UiPath.Excel.Activities;
using UiPath.Excel.Activities.API;
using UiPath.Excel.Activities.API.Models;
using UiPath.Excel.Activities.Design.Properties;
using UiPath.Mail.Activities;
using UiPath.Mail.Activities.Api;
using UiPath.Mail.Enums;
using UiPath.Mail.Activities.Design.Properties;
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
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
                return (Activity)Activator.CreateInstance("CyveVia_Main", "CyveVia.Main").Unwrap();
            return null;
        }
    }
}
