// Stand-in for namespaces of the Integration Service connector runtime that the code imports but
// uses no type of.
namespace UiPath.IntegrationService.Activities.Runtime.Helpers.TypeDetailsCustomization
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class TypeDetails
    {
    }
}

namespace UiPath.IntegrationService.Activities.Runtime.Models.FilterBuilder
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class Filter
    {
    }
}
