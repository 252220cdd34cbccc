// Stand-in for UiPath's MultipleAssign activity (UiPath.Core.Activities).
using System.Activities;
using System.Collections.Generic;

namespace UiPath.Core.Activities
{
    /// <summary>One assignment of a MultipleAssign.</summary>
    public class AssignOperation
    {
        public OutArgument To { get; set; }

        public InArgument Value { get; set; }

        public string DisplayName { get; set; }
    }

    /// <summary>Makes its assignments in order, each seeing the ones before it.</summary>
    public class MultipleAssign : CodeActivity
    {
        public List<AssignOperation> AssignOperations { get; set; } = new();

        protected override void Execute(CodeActivityContext context)
        {
            foreach (var operation in AssignOperations)
                operation.To?.Set(context, operation.Value?.Get(context));
        }
    }
}
