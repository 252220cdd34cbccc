using System.Activities;
using System.Activities.Expressions;
using System.Net.Mail;
using System.Windows.Markup;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Excel;
using UiPath.Excel.Activities;
using UiPath.Excel.Activities.API;
using UiPath.Excel.Activities.API.Models;
using UiPath.Orchestrator.Client.Models;
using UiPath.Robot.Activities.Api;
using UiPath.System.Activities;
using UiPath.System.Activities.Activities;
using UiPath.System.Activities.Storage;
using UiPath.UIAutomationNext.API.Contracts;
using UiPath.UIAutomationNext.API.Models;
using UiPath.UIAutomationNext.Enums;
using ClipboardSaveMode = UiPath.Core.Activities.Storage.ClipboardSaveMode;
using ExcelRangeType = UiPath.Core.Activities.Storage.ExcelRangeType;
using ScreenshotSaveMode = UiPath.Core.Activities.Storage.ScreenshotSaveMode;
using Microsoft.VisualBasic.Activities;
namespace LISATE_NOMS_FEUILLES
{
}
