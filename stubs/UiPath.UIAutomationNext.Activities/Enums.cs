// Stand-in for the enumerations of UiPath's modern UI automation (UiPath.UIAutomationNext.Enums,
// UiPath.UIAutomationNext.Models.ExtractData, UiPath.UIAutomationNext.Models.CV): the members the
// workflows name, and a first member for those they only set to their default.
namespace UiPath.UIAutomationNext.Enums
{
    public enum NActivityVersion { V5 }

    public enum NAppAttachMode { SingleWindow }

    public enum NApplicationCardVersion { V2 }

    public enum NBrowserType { Edge }

    public enum NChildHealingAgentBehavior { SameAsCard }

    public enum NElementVisibility { Interactive }

    public enum NHealingAgentBehavior { Job }

    public enum NInteractionMode { DebuggerApi }

    public enum NPositioningMatchType { Default }

    public enum NSemanticElementType { None }

    public enum NTargetAppVersion { V2 }

    public enum NTargetVersion { V6 }

    public enum NWaitForReady { Interactive }

    public enum NWindowResize { None }

    public enum SelectorStrategy { Default }

    public enum TargetSearchSteps { Selector }

    public enum TargetType { Default }

    public enum UIElementType { Default }
}

namespace UiPath.UIAutomationNext.Models.ExtractData
{
    public enum LimitType { Rows }
}

namespace UiPath.UIAutomationNext.Models.CV
{
    public enum UIVisionCategoryType { None }
}
