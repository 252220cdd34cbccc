// Placeholders for namespaces that the maps and Mains of the Excel workflows import but use no type
// of, and that no registry or other stand-in serves here: UiPath's robot, desktop-workflow and storage
// namespaces, the namespace UiPath.Shared.Activities, the namespaces the designer generates for a
// project's global constants and variables, and the .NET Framework's System.Runtime.Collections/Diagnostics.
// One type per namespace, so the `using` lines resolve. Nothing calls them.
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

namespace UiPath.Core.Activities.Storage
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace GlobalVariablesNamespace
{
    public static class ExcelWorkflowsPlaceholder { }
}

namespace GlobalConstantsNamespace
{
    public static class ExcelWorkflowsPlaceholder { }
}
