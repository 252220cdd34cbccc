// Placeholders for namespaces of UiPath's Orchestrator jobs package (UiPath.OrchestratorJobs.*), which
// the workflows import but whose types they do not use.
namespace UiPath.OrchestratorJobs.Contracts
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class OrchestratorJobsContractsNamespacePlaceholder
    {
    }
}

namespace UiPath.OrchestratorJobs.Contracts.Activities.JobLogs
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class OrchestratorJobLogsNamespacePlaceholder
    {
    }
}

namespace UiPath.OrchestratorJobs.Contracts.Activities.Jobs
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class OrchestratorJobsActivitiesNamespacePlaceholder
    {
    }
}

namespace UiPath.OrchestratorJobs.Contracts.Assets
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class OrchestratorAssetsNamespacePlaceholder
    {
    }
}

namespace UiPath.OrchestratorJobs.Contracts.Models
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class OrchestratorModelsNamespacePlaceholder
    {
    }
}

namespace UiPath.OrchestratorJobs.Contracts.Queues.Activities.Queues
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class OrchestratorQueuesNamespacePlaceholder
    {
    }
}

namespace UiPath.OrchestratorJobs.Contracts.Queues.Activities.QueueItems
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class OrchestratorQueueItemsNamespacePlaceholder
    {
    }
}

namespace UiPath.OrchestratorJobs.SharedProxies.ServicesProxies
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class OrchestratorServicesProxiesNamespacePlaceholder
    {
    }
}
