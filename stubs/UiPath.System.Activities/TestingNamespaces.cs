// Placeholders for namespaces of UiPath's testing and Orchestrator packages (UiPath.Testing,
// UiPath.Testing.Activities.*, UiPath.Testing.Enums, UiPath.Orchestrator.Client.Models), which the
// workflows import but whose types they do not use.
namespace UiPath.Testing
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class TestingNamespacePlaceholder
    {
    }
}

namespace UiPath.Testing.Activities.Api.Models
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class TestingApiModelsNamespacePlaceholder
    {
    }
}

namespace UiPath.Testing.Activities.Models
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class TestingModelsNamespacePlaceholder
    {
    }
}

namespace UiPath.Testing.Enums
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class TestingEnumsNamespacePlaceholder
    {
    }
}

namespace UiPath.Orchestrator.Client.Models
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class OrchestratorClientModelsNamespacePlaceholder
    {
    }
}
