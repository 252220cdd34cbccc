/*
 * Holds a single compile-time boolean flag, set to true, in a sealed class marked as a Visual
 * Basic standard module, so workflow code can read it.
 */
using System.Activities;
using System.Linq.Expressions;
using System.Net.Mail;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using UiPath.Core;
using UiPath.Core.Activities.Storage;
using UiPath.FTP.Activities;
using UiPath.FTP.Activities.Api;
using UiPath.FTP.Activities.Api.Models;
using UiPath.FTP.Activities.File;
using UiPath.FTP.Activities.SFTP;
using UiPath.Orchestrator.Client.Models;
using UiPath.Robot.Activities.Api;
using UiPath.Robot.Activities.Api.Models;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.ErrorHandling;
using UiPath.Shared.Activities.ErrorHandling.Properties;
using UiPath.Shared.Activities.FileSystem;
using UiPath.Shared.Activities.FileSystem.Model;
using UiPath.Shared.Activities.GlobalConstants;
using UiPath.Shared.Activities.IntegrationService;
using UiPath.Shared.Activities.Interfaces.Security;
using UiPath.Shared.Activities.KeyValueManagement;
using UiPath.Shared.Activities.Utils;
using UiPath.Shared.Activities.Utils.CE;
using UiPath.Shared.Activities.Workday;

namespace __ElnoZa.Main_5B418061__
{
    /// <summary>
    /// StandardModule lets Visual Basic code use this class's members without prefixing the class
    /// name; the class keeps no instance state.
    /// </summary>
    [StandardModule]
    public sealed class CompilationFlags
    {
        /// <summary>
        /// Being a const, the value is copied into every referencing assembly when it compiles, so
        /// changing it only takes effect after those assemblies are rebuilt.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}
