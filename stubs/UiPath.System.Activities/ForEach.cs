// Stand-in for UiPath's ForEach activity (UiPath.Core.Activities).
using System.Activities;
using System.Collections;

namespace UiPath.Core.Activities
{
    /// <summary>Runs its body once per item of Values, in order.</summary>
    public class ForEach<T> : NativeActivity
    {
        public InArgument<IEnumerable> Values { get; set; }

        public ActivityAction<T> Body { get; set; }

        public Activity<bool> Condition { get; set; }

        public InArgument<int> MaxIterations { get; set; }

        public OutArgument<int> CurrentIndex { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var values = Values.Get(context);
            if (values != null)
                Next(context, values.GetEnumerator(), 0);
        }

        private void Next(NativeActivityContext context, IEnumerator items, int index)
        {
            if (!items.MoveNext())
                return;
            CurrentIndex?.Set(context, index);
            context.ScheduleAction(Body, (T)items.Current, (c, _) => Next(c, items, index + 1));
        }
    }
}
