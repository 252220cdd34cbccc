/*
 * Maps a workflow file path to a new activity instance, returning null for unknown paths.
 */
#pragma warning disable
namespace UiPath;
using System;
using System.Activities;
using System.Linq.Expressions;
using Microsoft.CodeAnalysis;
using System.Runtime.CompilerServices;
using Microsoft.CSharp.RuntimeBinder;

public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083 {
  public static Activity MapFilePathToActivity(string relativePath) {
    // Backslashes, doubled or single, become forward slashes. A null path stays null and falls
    // through to null.
    relativePath = relativePath?.Replace(@"\\", @"\").Replace('\\', '/');
    if (relativePath == @"Main.xaml") {
      // Loads the type by assembly and type name, then unwraps the returned handle.
      return ((Activity)(Activator.CreateInstance("ValtaTro_Main", "ValtaTro.Main").Unwrap()));
    }

    return ((Activity)null);
  }
}
