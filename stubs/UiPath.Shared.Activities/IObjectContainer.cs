// Stand-in for UiPath.Shared.Activities.IObjectContainer: the objects a scope holds for its lifetime.
using System.Collections.Generic;

namespace UiPath.Shared.Activities
{
    public interface IObjectContainer : IEnumerable<object>
    {
        void Clear();
    }
}
