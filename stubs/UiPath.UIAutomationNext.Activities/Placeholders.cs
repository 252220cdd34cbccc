// Placeholders for namespaces of UiPath's UI automation packages that the workflows import but use no
// type of (UiPath.UIAutomationNext.Activities.Api, .Models, .Models.GetAppsResult,
// .Models.GetElevationForAppResult; UiPath.UiAutomation.Activities, .Api, UiPath.UiAutomation.Core, .Enums,
// .Models). One type per namespace, so the `using` lines resolve. (.API.Contracts and .API.Models are in
// stubs/UiPath.Placeholders.)
namespace UiPath.UIAutomationNext.Activities.Api
{
    public static class UiAutomationPlaceholder { }
}

namespace UiPath.UIAutomationNext.Models
{
    public static class UiAutomationPlaceholder { }
}

namespace UiPath.UIAutomationNext.Models.GetAppsResult
{
    public static class UiAutomationPlaceholder { }
}

namespace UiPath.UIAutomationNext.Models.GetElevationForAppResult
{
    public static class UiAutomationPlaceholder { }
}

namespace UiPath.UiAutomation.Activities
{
    public static class UiAutomationPlaceholder { }
}

namespace UiPath.UiAutomation.Activities.Api
{
    public static class UiAutomationPlaceholder { }
}

namespace UiPath.UiAutomation.Core
{
    public static class UiAutomationPlaceholder { }
}

namespace UiPath.UiAutomation.Core.Enums
{
    public static class UiAutomationPlaceholder { }
}

namespace UiPath.UiAutomation.Core.Models
{
    public static class UiAutomationPlaceholder { }
}
