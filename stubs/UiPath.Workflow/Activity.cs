// Stand-in for the workflow runtime's activity model (System.Activities), written from how this
// repository's workflows, expression roots and activity packages call it.
using System.Collections.Generic;
using System.Reflection;

namespace System.Activities
{
    /// <summary>The base of every activity. An activity whose Implementation is set runs the tree it
    /// returns in an environment of its own that holds only its arguments.</summary>
    public abstract class Activity
    {
        public string DisplayName { get; set; }

        protected Func<Activity> Implementation { get; set; }

        internal Func<Activity> ImplementationFactory => Implementation;

        protected Activity()
        {
            DisplayName = GetType().Name;
        }

        /// <summary>Runs the activity; the built-in kinds override it.</summary>
        internal virtual void InternalExecute(ActivityContext context)
        {
            if (Implementation == null)
                return;
            Executor.RunImplementation(this, Implementation, context);
        }

        public override string ToString() => DisplayName;
    }

    /// <summary>An activity that produces a value when it is evaluated.</summary>
    public abstract class ActivityWithResult : Activity
    {
        public abstract Type ResultType { get; }

        internal abstract object Evaluate(ActivityContext context);
    }

    public abstract class Activity<TResult> : ActivityWithResult
    {
        public OutArgument<TResult> Result { get; set; }

        public override Type ResultType => typeof(TResult);

        internal override void InternalExecute(ActivityContext context)
        {
            var value = Evaluate(context);
            Result?.Set(context, (TResult)value);
        }
    }

    /// <summary>Marks an argument that must be bound.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class RequiredArgumentAttribute : Attribute
    {
    }

    /// <summary>A workflow whose validation failed.</summary>
    public class InvalidWorkflowException : Exception
    {
        public InvalidWorkflowException(string message) : base(message)
        {
        }
    }

    /// <summary>Named by an alias in the map files; nothing builds one here.</summary>
    public class ActivityBuilder
    {
        public string Name { get; set; }
    }

    public enum VariableModifiers
    {
        None = 0,
        ReadOnly = 1,
        Mapped = 2,
    }

    public enum ArgumentDirection
    {
        In,
        Out,
        InOut,
    }

    public enum ActivityInstanceState
    {
        Executing,
        Closed,
        Canceled,
        Faulted,
    }

    /// <summary>One run of an activity, as handed to completion and fault callbacks.</summary>
    public sealed class ActivityInstance
    {
        internal ActivityInstance(Activity activity)
        {
            Activity = activity;
        }

        public Activity Activity { get; }

        public ActivityInstanceState State { get; internal set; } = ActivityInstanceState.Executing;
    }
}

namespace System.Activities.Validation
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class ValidationSettings
    {
    }
}

namespace System.Activities.Debugger
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class SourceLocation
    {
    }
}

namespace System.Activities.Presentation
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class WorkflowDesigner
    {
    }
}

namespace System.Activities.Presentation.Metadata
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class AttributeTableBuilder
    {
    }
}

namespace System.Activities.Persistence
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class PersistenceParticipant
    {
    }
}

namespace System.Activities.DynamicUpdate
{
    /// <summary>Placeholder: the code imports this namespace but uses no type of it.</summary>
    public sealed class DynamicUpdateMap
    {
    }
}
