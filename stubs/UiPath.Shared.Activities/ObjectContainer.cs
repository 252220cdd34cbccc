// Stand-in for UiPath.Shared.Activities.ObjectContainer: a plain list of the objects a scope holds.
using System.Collections;
using System.Collections.Generic;

namespace UiPath.Shared.Activities
{
    public class ObjectContainer : IObjectContainer
    {
        private readonly List<object> _objects = new List<object>();

        public void Clear() => _objects.Clear();

        public IEnumerator<object> GetEnumerator() => _objects.GetEnumerator();

        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }
}
