// Stand-in for UiPath's TargetAnchorable (UiPath.UIAutomationNext): the element an activity works on,
// found by its selector; here only the tag of its full selector is read.
using System.Activities;
using System.Drawing;
using UiPath.UIAutomationNext.Enums;
using UiPath.UIAutomationNext.Models.CV;

namespace UiPath.UIAutomationNext
{
    public class TargetAnchorable
    {
        public InArgument<string> FullSelectorArgument { get; set; }

        public InArgument<string> ScopeSelectorArgument { get; set; }

        public InArgument<NElementVisibility> ElementVisibilityArgument { get; set; }

        public InArgument<NWaitForReady> WaitForReadyArgument { get; set; }

        public bool IsResponsive { get; set; }

        public bool IsNativeTextCaseSensitive { get; set; }

        public string InformativeScreenshot { get; set; }

        public string BrowserURL { get; set; }

        public string Guid { get; set; }

        public SelectorStrategy SelectionStrategy { get; set; }

        public NPositioningMatchType PositioningType { get; set; }

        public double DesignTimeScaleFactor { get; set; }

        public double FuzzyAccuracy { get; set; }

        public int FuzzyMatches { get; set; }

        public NTargetVersion Version { get; set; }

        public TargetSearchSteps SearchSteps { get; set; }

        public TargetType TargetType { get; set; }

        public Rectangle DesignTimeRectangle { get; set; }

        public UIElementType ElementType { get; set; }

        public NSemanticElementType SemanticElementType { get; set; }

        public UIVisionCategoryType CvType { get; set; }
    }
}
