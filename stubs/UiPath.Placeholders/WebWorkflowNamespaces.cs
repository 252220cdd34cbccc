// Placeholders for namespaces that ElnoZa's Main and CompilationFlags (078, 114) import but use no type
// of, and that no registry or other stand-in serves: WPF's System.Windows.Media (not on .NET for
// Linux; System.Windows.Controls is in SolroRixFlagsNamespaces.cs), UiPath.Robot.Activities.Api(.Models)
// and the UiPath.Shared.Activities sub-namespaces. One type per namespace, so the `using` lines resolve.
namespace System.Windows.Media
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Robot.Activities.Api
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Robot.Activities.Api.Models
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.ErrorHandling
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.ErrorHandling.Properties
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.FileSystem
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.FileSystem.Model
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.GlobalConstants
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.IntegrationService
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.Interfaces.Security
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.KeyValueManagement
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.Utils
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.Utils.CE
{
    public static class WebWorkflowsPlaceholder { }
}

namespace UiPath.Shared.Activities.Workday
{
    public static class WebWorkflowsPlaceholder { }
}
