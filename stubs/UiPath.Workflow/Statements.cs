// Stand-in for the workflow runtime's control-flow activities (System.Activities.Statements).
using System.Collections.Generic;
using System.Collections.ObjectModel;

namespace System.Activities.Statements
{
    /// <summary>Runs its activities in order in a scope holding its variables, fresh on each run.</summary>
    public sealed class Sequence : Activity
    {
        public Collection<Activity> Activities { get; } = new();

        public Collection<Variable> Variables { get; } = new();

        internal override void InternalExecute(ActivityContext context)
        {
            var inner = Executor.WithVariables(context, Variables);
            foreach (var activity in Activities)
                Executor.Execute(activity, inner);
        }
    }

    public sealed class Assign : Activity
    {
        public OutArgument To { get; set; }

        public InArgument Value { get; set; }

        internal override void InternalExecute(ActivityContext context)
        {
            var value = Value?.Get(context);
            To?.Set(context, value);
        }
    }

    public sealed class If : Activity
    {
        public InArgument<bool> Condition { get; set; }

        public Activity Then { get; set; }

        public Activity Else { get; set; }

        internal override void InternalExecute(ActivityContext context) =>
            Executor.Execute(Condition.Get(context) ? Then : Else, context);
    }

    public sealed class Switch<T> : Activity
    {
        public InArgument<T> Expression { get; set; }

        public IDictionary<T, Activity> Cases { get; } = new Dictionary<T, Activity>();

        public Activity Default { get; set; }

        internal override void InternalExecute(ActivityContext context)
        {
            var key = Expression.Get(context);
            Executor.Execute(key != null && Cases.TryGetValue(key, out var activity) ? activity : Default, context);
        }
    }

    public abstract class FlowNode
    {
    }

    public sealed class FlowStep : FlowNode
    {
        public Activity Action { get; set; }

        public FlowNode Next { get; set; }
    }

    /// <summary>Runs from its start node along each step's Next, in a scope holding its variables.</summary>
    public sealed class Flowchart : Activity
    {
        public Collection<Variable> Variables { get; } = new();

        public Collection<FlowNode> Nodes { get; } = new();

        public FlowNode StartNode { get; set; }

        /// <summary>
        /// This stub never reads ValidateUnconnectedNodes, so no check of unconnected nodes happens
        /// here, unlike the runtime's Flowchart.
        /// </summary>
        public bool ValidateUnconnectedNodes { get; set; }

        internal override void InternalExecute(ActivityContext context)
        {
            var inner = Executor.WithVariables(context, Variables);
            for (var node = StartNode; node != null;)
            {
                // This stub runs only FlowStep nodes and throws on any other node. The runtime's
                // Flowchart also runs FlowDecision and FlowSwitch nodes.
                if (node is not FlowStep step)
                    throw new NotSupportedException($"Flow node {node.GetType().Name} is not supported.");
                Executor.Execute(step.Action, inner);
                node = step.Next;
            }
        }
    }
}
