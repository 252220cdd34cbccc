// Stand-in for UiPath's InterruptibleWhile activity (UiPath.Core.Activities).
using System.Activities;

namespace UiPath.Core.Activities
{
    /// <summary>Evaluates its condition before each pass and runs its body while it holds; a MaxIterations
    /// above 0 caps the number of passes. CurrentIndex gives the index of the pass that runs.</summary>
    public class InterruptibleWhile : NativeActivity
    {
        public Activity Body { get; set; }

        public Activity<bool> Condition { get; set; }

        public InArgument<int> MaxIterations { get; set; }

        public OutArgument<int> CurrentIndex { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var maxIterations = MaxIterations == null ? 0 : MaxIterations.Get(context);
            Next(context, 0, maxIterations);
        }

        private void Next(NativeActivityContext context, int index, int maxIterations)
        {
            if (maxIterations > 0 && index >= maxIterations)
                return;
            context.ScheduleActivity<bool>(Condition, (c, _, holds) =>
            {
                if (!holds)
                    return;
                CurrentIndex?.Set(c, index);
                c.ScheduleActivity(Body, (c2, _) => Next(c2, index + 1, maxIterations));
            });
        }
    }
}
