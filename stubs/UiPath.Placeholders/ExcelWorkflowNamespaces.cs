// Placeholders for namespaces that the maps of the Excel workflows import but use no type of, and that
// no registry or other stand-in serves: UiPath's robot, desktop-workflow, mail and UI-automation API
// namespaces and the .NET Framework's System.Runtime.Collections/Diagnostics. One type per namespace, so
// the `using` lines resolve. Nothing calls them.
namespace System.Runtime.Collections
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace System.Runtime.Diagnostics
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace UiPath.Robot.Activities
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace UiPath.DesktopWorkflows.Activities
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace UiPath.Mail
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace UiPath.Mail.Activities.Api
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace UiPath.UIAutomationNext.API.Models
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace UiPath.UIAutomationNext.Enums
{
    public static class ExcelWorkflowsPlaceholder { }
}
