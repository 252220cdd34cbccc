// Stand-in for the workflow runtime's executor (System.Activities): runs an activity tree
// synchronously, on the calling thread, and evaluates expression texts through compiled roots.
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Activities.XamlIntegration;

namespace System.Activities
{
    internal static class Executor
    {
        private static readonly ConditionalWeakTable<Activity, ICompiledExpressionRoot> Roots = new();

        internal static void SetRoot(Activity activity, ICompiledExpressionRoot root) => Roots.AddOrUpdate(activity, root);

        internal static void Execute(Activity activity, ActivityContext context) => activity?.InternalExecute(context);

        /// <summary>A context whose scope adds the given variables, each with a fresh location.</summary>
        internal static ActivityContext WithVariables(ActivityContext context, IEnumerable<Variable> variables)
        {
            var scope = context.Scope;
            foreach (var variable in variables)
                scope = new Scope(scope, variable, variable.CreateLocation(new ActivityContext(context.Owner, scope)));
            return new ActivityContext(context.Owner, scope);
        }

        /// <summary>Runs an activity's implementation in an environment holding only its arguments
        /// (ordered by name), then hands its out-arguments back to what its parent bound.</summary>
        internal static IDictionary<string, object> RunImplementation(Activity owner, Func<Activity> implementation, ActivityContext parent, IDictionary<string, object> inputs = null)
        {
            var arguments = owner.GetType().GetProperties(BindingFlags.Public | BindingFlags.Instance)
                .Where(p => typeof(Argument).IsAssignableFrom(p.PropertyType) && p.GetIndexParameters().Length == 0)
                .OrderBy(p => p.Name, StringComparer.Ordinal)
                .ToList();
            Scope scope = null;
            var bound = new List<(PropertyInfo Property, Argument Argument, Location Location)>();
            foreach (var property in arguments)
            {
                var argument = (Argument)property.GetValue(owner);
                var type = property.PropertyType.IsGenericType ? property.PropertyType.GetGenericArguments()[0] : argument?.ArgumentType ?? typeof(object);
                var reference = new RuntimeArgument(property.Name, type);
                var location = reference.CreateLocation(null);
                var direction = argument?.Direction ?? DirectionOf(property.PropertyType);
                if (direction != ArgumentDirection.Out)
                {
                    // Input names that match no argument property are never read; the runtime
                    // rejects such keys with an ArgumentException.
                    if (inputs != null && inputs.TryGetValue(property.Name, out var input))
                        location.Value = input;
                    else if (argument != null && parent != null)
                        location.Value = argument.Get(parent);
                    else if (property.IsDefined(typeof(RequiredArgumentAttribute)))
                        throw new InvalidWorkflowException($"Value for a required activity argument '{property.Name}' was not supplied.");
                }
                scope = new Scope(scope, reference, location);
                bound.Add((property, argument, location));
            }
            Execute(implementation(), new ActivityContext(owner, scope));
            var outputs = new Dictionary<string, object>();
            foreach (var (property, argument, location) in bound)
            {
                if ((argument?.Direction ?? DirectionOf(property.PropertyType)) == ArgumentDirection.In)
                    continue;
                outputs[property.Name] = location.Value;
                if (argument != null && parent != null)
                    argument.Set(parent, location.Value);
            }
            return outputs;
        }

        private static ArgumentDirection DirectionOf(Type argumentType) =>
            typeof(OutArgument).IsAssignableFrom(argumentType) ? ArgumentDirection.Out
            : typeof(InOutArgument).IsAssignableFrom(argumentType) ? ArgumentDirection.InOut
            : ArgumentDirection.In;

        /// <summary>Asks the root of the activity whose implementation holds the expression to execute
        /// it, on the locations in scope.</summary>
        internal static object EvaluateText(string expressionText, Type type, bool isReference, ActivityContext context)
        {
            var evaluation = context.Fresh();
            var references = evaluation.References;
            var expressionId = -1;
            if (context.Owner == null || !Roots.TryGetValue(context.Owner, out var root)
                || !root.CanExecuteExpression(type, expressionText, isReference, references, ref expressionId))
            {
                var scope = string.Join(", ", references.Select(r => $"{r.Name}:{r.Type?.Name}"));
                // With no matching compiled root this throws, whereas the runtime can compile a
                // Visual Basic expression text itself when no compiled root is set.
                throw new InvalidOperationException(
                    $"No compiled expression of {context.Owner?.GetType().FullName ?? "this workflow"} matches the {(isReference ? "reference" : "value")} " +
                    $"expression \"{expressionText}\" of type {type.Name} (locations in scope: {scope}).");
            }
            return root.InvokeExpression(expressionId, references, evaluation);
        }
    }

    /// <summary>Runs a workflow to its end on the calling thread.</summary>
    public static class WorkflowInvoker
    {
        public static IDictionary<string, object> Invoke(Activity workflow) => Invoke(workflow, null);

        public static IDictionary<string, object> Invoke(Activity workflow, IDictionary<string, object> inputs)
        {
            if (workflow.ImplementationFactory is Func<Activity> factory)
                return Executor.RunImplementation(workflow, factory, null, inputs);
            // A workflow without an implementation factory takes nothing from the inputs and
            // returns no outputs, whereas the runtime binds the inputs and returns the
            // out-argument values.
            Executor.Execute(workflow, new ActivityContext(workflow, null));
            return new Dictionary<string, object>();
        }
    }
}
