// Stand-in for the workflow runtime's expressions (System.Activities.Expressions and
// Microsoft.VisualBasic.Activities): expression texts are never compiled here; each is evaluated by
// the compiled expression root registered on the activity whose implementation holds it.
using System.Collections.Generic;
using System.Reflection;

namespace System.Activities
{
    /// <summary>An expression given as text.</summary>
    public abstract class TextExpressionBase<TResult> : Activity<TResult>
    {
        public virtual string ExpressionText { get; set; }
    }
}

namespace System.Activities.Expressions
{
    public sealed class Literal<T> : Activity<T>
    {
        public Literal()
        {
        }

        public Literal(T value)
        {
            Value = value;
        }

        public T Value { get; set; }

        internal override object Evaluate(ActivityContext context) => Value;
    }

    public class AssemblyReference
    {
        public AssemblyName AssemblyName { get; set; }
    }

    /// <summary>The imports and references the expression texts were compiled with. The compiled
    /// roots already hold them, so nothing is kept here.</summary>
    public static class TextExpression
    {
        public static void SetNamespacesForImplementation(object target, IList<string> namespaces)
        {
        }

        public static void SetReferencesForImplementation(object target, IList<AssemblyReference> references)
        {
        }

        public static void SetReferencesForImplementation(object target, IList<string> references)
        {
        }
    }

    public static class CompiledExpressionInvoker
    {
        public static void SetCompiledExpressionRootForImplementation(object target, XamlIntegration.ICompiledExpressionRoot compiledExpressionRoot) =>
            Executor.SetRoot((Activity)target, compiledExpressionRoot);
    }
}

namespace Microsoft.VisualBasic.Activities
{
    using System;
    using System.Activities;

    public sealed class VisualBasicValue<TResult> : TextExpressionBase<TResult>
    {
        public VisualBasicValue()
        {
        }

        public VisualBasicValue(string expressionText)
        {
            ExpressionText = expressionText;
        }

        internal override object Evaluate(ActivityContext context) =>
            Executor.EvaluateText(ExpressionText, typeof(TResult), false, context);
    }

    public sealed class VisualBasicReference<TResult> : TextExpressionBase<Location<TResult>>
    {
        public VisualBasicReference()
        {
        }

        public VisualBasicReference(string expressionText)
        {
            ExpressionText = expressionText;
        }

        internal override object Evaluate(ActivityContext context) =>
            Executor.EvaluateText(ExpressionText, typeof(TResult), true, context);
    }
}
