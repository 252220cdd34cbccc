// Placeholders for namespaces the workflows import but use no type of: UiPath's storage and
// orchestrator namespaces (UiPath.Core.Activities.Storage, UiPath.OrchestratorJobs.*) and the
// namespaces the designer generates for a project's global constants and variables. One type each,
// so that the `using` lines resolve; nothing calls them.
namespace UiPath.Core.Activities.Storage
{
    public static class NamespacePlaceholder { }
}

namespace UiPath.OrchestratorJobs.Contracts
{
    public static class NamespacePlaceholder { }
}

namespace UiPath.OrchestratorJobs.Contracts.Activities.JobLogs
{
    public static class NamespacePlaceholder { }
}

namespace UiPath.OrchestratorJobs.Contracts.Activities.Jobs
{
    public static class NamespacePlaceholder { }
}

namespace UiPath.OrchestratorJobs.Contracts.Assets
{
    public static class NamespacePlaceholder { }
}

namespace UiPath.OrchestratorJobs.Contracts.Models
{
    public static class NamespacePlaceholder { }
}

namespace UiPath.OrchestratorJobs.Contracts.Queues.Activities.Queues
{
    public static class NamespacePlaceholder { }
}

namespace UiPath.OrchestratorJobs.Contracts.Queues.Activities.QueueItems
{
    public static class NamespacePlaceholder { }
}

namespace UiPath.OrchestratorJobs.SharedProxies.ServicesProxies
{
    public static class NamespacePlaceholder { }
}

namespace GlobalConstantsNamespace
{
    public static class NamespacePlaceholder { }
}

namespace GlobalVariablesNamespace
{
    public static class NamespacePlaceholder { }
}
