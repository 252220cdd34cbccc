/*
 * Turns a relative workflow file path into a new activity instance, recognizing only the
 * root-level Main.xaml.
 */
using System.Activities;
using System.CodeDom;
using System.CodeDom.Compiler;
using System.Collections.Concurrent;
using System.CommandLine;
using System.CommandLine.Invocation;
using System.Diagnostics;
using System.Diagnostics.CodeAnalysis;
using System.Dynamic;
using System.IO.Compression;
using System.Linq.Expressions;
using System.Net.Http;
using System.Runtime.CompilerServices;
using System.Runtime.Versioning;
using System.Text.Json;
using System.Text.Json.Serialization;
using System.Threading.Tasks;
using System.Xml.Serialization;
using System.Xml.Xsl;
using System.Xml.Schema;
using System.Xml.XPath;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Collapses doubled backslashes and then turns every backslash into a forward slash,
            // so "a\\b" becomes "a/b"; a null path stays null.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            // An ordinal, case-sensitive exact match, so "main.xaml" or "sub/Main.xaml" fall
            // through.
            if (relativePath == "Main.xaml")
            {
                // Loads the type by assembly and type name and unwraps the returned handle,
                // creating a fresh instance on each call.
                return (System.Activities.Activity)System.Activator.CreateInstance("DraleRel_Main", "DraleRel.Main").Unwrap();
            }
            // Any other path, including null, yields null.
            return default(System.Activities.Activity);
        }
    }
}
