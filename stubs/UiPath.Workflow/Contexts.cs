// Stand-in for the workflow runtime's execution contexts and metadata (System.Activities).
using System.Collections.Generic;
using System.ComponentModel;

namespace System.Activities
{
    /// <summary>One entry of the environment: a reference and the location behind it. Entries are
    /// chained from the innermost scope outwards.</summary>
    internal sealed class Scope
    {
        internal Scope(Scope parent, LocationReference reference, Location location)
        {
            Parent = parent;
            Reference = reference;
            Location = location;
        }

        internal Scope Parent { get; }

        internal LocationReference Reference { get; }

        internal Location Location { get; }
    }

    /// <summary>Where an activity runs: the activity whose implementation holds it (whose compiled
    /// expression root evaluates its expressions) and the locations in scope.</summary>
    public class ActivityContext
    {
        private List<LocationReference> _references;
        private List<Location> _locations;

        internal ActivityContext(Activity owner, Scope scope)
        {
            Owner = owner;
            Scope = scope;
        }

        internal Activity Owner { get; }

        internal Scope Scope { get; }

        /// <summary>Data contexts a compiled root caches for this context, per root.</summary>
        internal Dictionary<Activity, XamlIntegration.CompiledDataContext[]> DataContextCache { get; } = new();

        /// <summary>The references in scope, outermost first, as compiled expression roots check them.</summary>
        internal IList<LocationReference> References
        {
            get
            {
                Flatten();
                return _references;
            }
        }

        public WorkflowDataContext DataContext => new WorkflowDataContext(this);

        public T GetValue<T>(InArgument<T> argument) => argument.Get(this);

        public void SetValue<T>(OutArgument<T> argument, T value) => argument.Set(this, value);

        /// <summary>The location behind a reference of this context's list, the innermost one when a
        /// name is shadowed.</summary>
        internal Location GetLocation(IList<LocationReference> list, int index)
        {
            Flatten();
            if (ReferenceEquals(list, _references))
                return _locations[index];
            var wanted = list[index];
            for (var i = _references.Count - 1; i >= 0; i--)
                if (ReferenceEquals(_references[i], wanted))
                    return _locations[i];
            throw new InvalidOperationException($"The location '{wanted?.Name}' is not in scope.");
        }

        private void Flatten()
        {
            if (_references != null)
                return;
            _references = new List<LocationReference>();
            _locations = new List<Location>();
            for (var s = Scope; s != null; s = s.Parent)
            {
                _references.Insert(0, s.Reference);
                _locations.Insert(0, s.Location);
            }
        }

        /// <summary>The same place, with a fresh cache, for one expression evaluation.</summary>
        internal ActivityContext Fresh() => new ActivityContext(Owner, Scope);
    }

    public sealed class CodeActivityContext : ActivityContext
    {
        internal CodeActivityContext(ActivityContext context) : base(context.Owner, context.Scope)
        {
        }
    }

    public sealed class AsyncCodeActivityContext : ActivityContext
    {
        internal AsyncCodeActivityContext(ActivityContext context) : base(context.Owner, context.Scope)
        {
        }

        public object UserState { get; set; }
    }

    public delegate void CompletionCallback(NativeActivityContext context, ActivityInstance completedInstance);

    public delegate void CompletionCallback<TResult>(NativeActivityContext context, ActivityInstance completedInstance, TResult result);

    public delegate void FaultCallback(NativeActivityFaultContext faultContext, Exception propagatedException, ActivityInstance propagatedFrom);

    /// <summary>The context of a native activity: what it schedules runs, in order, once its Execute
    /// has returned, and each completion or fault calls back.</summary>
    public class NativeActivityContext : ActivityContext
    {
        private readonly Queue<Action> _scheduled = new();

        internal NativeActivityContext(ActivityContext context) : base(context.Owner, context.Scope)
        {
        }

        public ActivityInstance ScheduleActivity(Activity activity, CompletionCallback onCompleted = null, FaultCallback onFaulted = null) =>
            Schedule(activity, Scope, onCompleted, onFaulted);

        public ActivityInstance ScheduleActivity<TResult>(Activity<TResult> activity, CompletionCallback<TResult> onCompleted = null, FaultCallback onFaulted = null)
        {
            var instance = new ActivityInstance(activity);
            _scheduled.Enqueue(() => Run(instance, onFaulted, () =>
            {
                var result = (TResult)activity.Evaluate(new ActivityContext(Owner, Scope));
                return () => onCompleted?.Invoke(this, instance, result);
            }));
            return instance;
        }

        public ActivityInstance ScheduleAction(ActivityAction activityAction, CompletionCallback onCompleted = null, FaultCallback onFaulted = null) =>
            Schedule(activityAction?.Handler, Scope, onCompleted, onFaulted);

        public ActivityInstance ScheduleAction<T>(ActivityAction<T> activityAction, T argument, CompletionCallback onCompleted = null, FaultCallback onFaulted = null) =>
            Schedule(activityAction?.Handler, With(Scope, activityAction?.Argument, argument), onCompleted, onFaulted);

        public ActivityInstance ScheduleAction<T1, T2>(ActivityAction<T1, T2> activityAction, T1 argument1, T2 argument2, CompletionCallback onCompleted = null, FaultCallback onFaulted = null) =>
            Schedule(activityAction?.Handler, With(With(Scope, activityAction?.Argument1, argument1), activityAction?.Argument2, argument2), onCompleted, onFaulted);

        private static Scope With<T>(Scope scope, DelegateInArgument<T> argument, T value) =>
            argument == null ? scope : new Scope(scope, argument, new Location<T>(value));

        private ActivityInstance Schedule(Activity activity, Scope scope, CompletionCallback onCompleted, FaultCallback onFaulted)
        {
            var instance = new ActivityInstance(activity);
            _scheduled.Enqueue(() => Run(instance, onFaulted, () =>
            {
                Executor.Execute(activity, new ActivityContext(Owner, scope));
                return () => onCompleted?.Invoke(this, instance);
            }));
            return instance;
        }

        private void Run(ActivityInstance instance, FaultCallback onFaulted, Func<Action> work)
        {
            Action complete;
            try
            {
                complete = work();
            }
            catch (Exception exception) when (onFaulted != null)
            {
                instance.State = ActivityInstanceState.Faulted;
                var faultContext = new NativeActivityFaultContext(this);
                onFaulted(faultContext, exception, instance);
                if (!faultContext.IsFaultHandled)
                    throw;
                return;
            }
            instance.State = ActivityInstanceState.Closed;
            complete();
        }

        /// <summary>Runs what was scheduled, including what the callbacks schedule, until nothing is left.</summary>
        internal void RunScheduled()
        {
            while (_scheduled.Count > 0)
                _scheduled.Dequeue()();
        }
    }

    public sealed class NativeActivityFaultContext : ActivityContext
    {
        internal NativeActivityFaultContext(ActivityContext context) : base(context.Owner, context.Scope)
        {
        }

        internal bool IsFaultHandled { get; private set; }

        /// <summary>Nothing runs concurrently here, so there are no children left to cancel.</summary>
        public void CancelChildren()
        {
        }

        public void HandleFault() => IsFaultHandled = true;
    }

    /// <summary>The variables and delegate arguments in scope, as properties by name (the innermost
    /// one where a name is shadowed).</summary>
    public sealed class WorkflowDataContext : CustomTypeDescriptor
    {
        private readonly ActivityContext _context;

        internal WorkflowDataContext(ActivityContext context)
        {
            _context = context;
        }

        public override PropertyDescriptorCollection GetProperties() => GetProperties(null);

        public override PropertyDescriptorCollection GetProperties(Attribute[] attributes)
        {
            var properties = new PropertyDescriptorCollection(null);
            for (var s = _context.Scope; s != null; s = s.Parent)
                if (s.Reference?.Name != null && properties.Find(s.Reference.Name, false) == null)
                    properties.Add(new LocationPropertyDescriptor(s.Reference, s.Location));
            return properties;
        }

        private sealed class LocationPropertyDescriptor : PropertyDescriptor
        {
            private readonly LocationReference _reference;
            private readonly Location _location;

            internal LocationPropertyDescriptor(LocationReference reference, Location location) : base(reference.Name, null)
            {
                _reference = reference;
                _location = location;
            }

            public override Type ComponentType => typeof(WorkflowDataContext);

            public override bool IsReadOnly => false;

            public override Type PropertyType => _reference.Type;

            public override bool CanResetValue(object component) => false;

            public override object GetValue(object component) => _location.Value;

            public override void ResetValue(object component)
            {
            }

            public override void SetValue(object component, object value) => _location.Value = value;

            public override bool ShouldSerializeValue(object component) => false;
        }
    }

    /// <summary>Collects the validation errors an activity reports before it runs.</summary>
    public abstract class ActivityMetadata
    {
        private readonly List<string> _errors = new();

        public void AddValidationError(string validationErrorMessage) => _errors.Add(validationErrorMessage);

        /// <summary>
        /// Errors are checked only as each activity is about to run, so activities earlier in the
        /// tree have already run; the runtime validates the whole tree before anything runs.
        /// </summary>
        internal void ThrowIfInvalid(Activity activity)
        {
            if (_errors.Count > 0)
                throw new InvalidWorkflowException($"The activity '{activity.DisplayName}' is not valid: {string.Join(" ", _errors)}");
        }
    }

    public sealed class CodeActivityMetadata : ActivityMetadata
    {
    }

    public sealed class NativeActivityMetadata : ActivityMetadata
    {
    }
}
