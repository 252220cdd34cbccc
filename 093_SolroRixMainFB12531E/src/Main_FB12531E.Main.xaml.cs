/*
 * Declares a static class holding one compile-time Boolean constant, set to true, with no methods
 * or mutable state.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Diagnostics;
using System.Windows.Markup;
using System.Windows;
using System.Windows.Controls;
using System.Xml.Serialization;
using UiPath.Core;
using UiPath.Core.Activities.Storage;
using UiPath.Excel;
using UiPath.Excel.Activities;
using UiPath.Excel.Activities.API;
using UiPath.Excel.Activities.API.Models;
using UiPath.Orchestrator.Client.Models;
using UiPath.Python.Activities;
using UiPath.UIAutomationNext.API.Contracts;
using UiPath.UIAutomationNext.API.Models;
using UiPath.UIAutomationNext.Enums;
using Activity = System.Activities.Activity;
using Path = System.IO.Path;
using Win32 = UiPath.UIAutomationNext.API.Contracts.Win32;
namespace __SolroRix.Main_FB12531E__
{
  /// <summary>
  /// Being static, this class cannot be instantiated, so its member is read through the type name.
  /// </summary>
  public static class CompilationFlags
  {
    /// <summary>
    /// As a const, this value is copied into referencing code at compile time, so changing it only
    /// takes effect once those callers are recompiled.
    /// </summary>
    public const Boolean EnableCurrentDirectoryWrapper = true;
  }
  
}
