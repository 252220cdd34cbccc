// Stand-in for the workflow runtime's arguments (System.Activities): an argument holds the
// expression bound to it and is evaluated, when asked, in the context of the activity that owns it.
namespace System.Activities
{
    public abstract class Argument
    {
        public int EvaluationOrder { get; set; } = -1;

        public abstract ArgumentDirection Direction { get; }

        public abstract Type ArgumentType { get; }

        /// <summary>The bound expression, untyped.</summary>
        internal abstract ActivityWithResult UntypedExpression { get; }

        /// <summary>The value of the bound expression; default of the type when nothing is bound.</summary>
        public object Get(ActivityContext context)
        {
            var expression = UntypedExpression;
            if (expression == null)
                return ArgumentType.IsValueType ? Activator.CreateInstance(ArgumentType) : null;
            // Evaluates the bound expression anew on each call; the runtime evaluates it once
            // before the activity runs and then reads the stored value.
            var value = expression.Evaluate(context);
            return Direction == ArgumentDirection.In ? value : ((Location)value)?.Value;
        }

        /// <summary>Writes into the location the bound reference gives; nothing bound discards the value.</summary>
        public void Set(ActivityContext context, object value)
        {
            var expression = UntypedExpression;
            if (expression == null)
                return;
            var location = (Location)expression.Evaluate(context);
            location.Value = value;
        }
    }

    public abstract class InArgument : Argument
    {
        public override ArgumentDirection Direction => ArgumentDirection.In;
    }

    public sealed class InArgument<T> : InArgument
    {
        public InArgument()
        {
        }

        public InArgument(Activity<T> expression)
        {
            Expression = expression;
        }

        public InArgument(T constValue)
        {
            Expression = new Expressions.Literal<T>(constValue);
        }

        public Activity<T> Expression { get; set; }

        public override Type ArgumentType => typeof(T);

        internal override ActivityWithResult UntypedExpression => Expression;

        public new T Get(ActivityContext context) => Expression == null ? default : (T)Expression.Evaluate(context);

        public static implicit operator InArgument<T>(Activity<T> expression) => new InArgument<T>(expression);

        public static implicit operator InArgument<T>(T constValue) => new InArgument<T>(constValue);
    }

    public abstract class OutArgument : Argument
    {
        public override ArgumentDirection Direction => ArgumentDirection.Out;
    }

    public sealed class OutArgument<T> : OutArgument
    {
        public OutArgument()
        {
        }

        public OutArgument(Activity<Location<T>> expression)
        {
            Expression = expression;
        }

        public Activity<Location<T>> Expression { get; set; }

        public override Type ArgumentType => typeof(T);

        internal override ActivityWithResult UntypedExpression => Expression;

        /// <summary>
        /// An unbound out-argument has no location here, so Get gives default even after Set; in
        /// the runtime it still has a location that Set writes.
        /// </summary>
        public new T Get(ActivityContext context) => Expression == null ? default : ((Location<T>)Expression.Evaluate(context)).Value;

        public void Set(ActivityContext context, T value)
        {
            if (Expression != null)
                ((Location<T>)Expression.Evaluate(context)).Value = value;
        }

        public static implicit operator OutArgument<T>(Activity<Location<T>> expression) => new OutArgument<T>(expression);
    }

    public abstract class InOutArgument : Argument
    {
        public override ArgumentDirection Direction => ArgumentDirection.InOut;
    }

    public sealed class InOutArgument<T> : InOutArgument
    {
        public InOutArgument()
        {
        }

        public InOutArgument(Activity<Location<T>> expression)
        {
            Expression = expression;
        }

        public Activity<Location<T>> Expression { get; set; }

        public override Type ArgumentType => typeof(T);

        internal override ActivityWithResult UntypedExpression => Expression;

        public new T Get(ActivityContext context) => Expression == null ? default : ((Location<T>)Expression.Evaluate(context)).Value;

        public void Set(ActivityContext context, T value)
        {
            if (Expression != null)
                ((Location<T>)Expression.Evaluate(context)).Value = value;
        }

        public static implicit operator InOutArgument<T>(Activity<Location<T>> expression) => new InOutArgument<T>(expression);
    }
}
