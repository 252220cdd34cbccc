// Stand-in for the workflow runtime's compiled-expression contract (System.Activities.XamlIntegration):
// the interface the generated expression roots implement and the base of their typed data contexts.
using System.Collections.Generic;
using System.Linq.Expressions;

namespace System.Activities.XamlIntegration
{
    public interface ICompiledExpressionRoot
    {
        string GetLanguage();

        bool CanExecuteExpression(Type type, string expressionText, bool isReference, IList<LocationReference> locations, ref int expressionId);

        object InvokeExpression(int expressionId, IList<LocationReference> locations, ActivityContext activityContext);

        object InvokeExpression(int expressionId, IList<Location> locations);

        IList<string> GetRequiredLocations(int expressionId);

        Expression GetExpressionTreeForExpression(int expressionId, IList<LocationReference> locationReferences);
    }

    /// <summary>The base of the generated typed data contexts: reads and writes the locations in
    /// scope by their index in the list the root was given.</summary>
    public abstract class CompiledDataContext
    {
        private static readonly object DataContextActivitiesToken = new();
        private readonly IList<LocationReference> _cdcReferences;
        private readonly IList<Location> _cdcLocations;
        private readonly ActivityContext _cdcContext;

        protected CompiledDataContext(IList<LocationReference> locations, ActivityContext activityContext)
        {
            _cdcReferences = locations;
            _cdcContext = activityContext;
        }

        protected CompiledDataContext(IList<Location> locations)
        {
            _cdcLocations = locations;
        }

        /// <summary>For expression trees only: no location can be read through it.</summary>
        protected CompiledDataContext(IList<LocationReference> locationReferences)
        {
            _cdcReferences = locationReferences;
        }

        protected object GetVariableValue(int index) => LocationAt(index).Value;

        protected void SetVariableValue(int index, object value) => LocationAt(index).Value = value;

        protected virtual void GetValueTypeValues()
        {
        }

        protected virtual void SetValueTypeValues()
        {
        }

        protected Expression RewriteExpressionTree(Expression originalExpression) => originalExpression;

        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod, int expressionId, Activity compiledRootActivity, ActivityContext activityContext) =>
            new DelegateLocation<T>(getMethod, setMethod);

        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod) => new DelegateLocation<T>(getMethod, setMethod);

        protected static object GetDataContextActivities(Activity compiledRoot, bool forImplementation) => DataContextActivitiesToken;

        /// <summary>The same array for the same context and root, so a root builds each typed data
        /// context once per context.</summary>
        protected static CompiledDataContext[] GetCompiledDataContextCache(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
        {
            if (!activityContext.DataContextCache.TryGetValue(compiledRoot, out var cache))
                activityContext.DataContextCache[compiledRoot] = cache = new CompiledDataContext[compiledDataContextCount];
            return cache;
        }

        private Location LocationAt(int index)
        {
            if (_cdcLocations != null)
                return _cdcLocations[index];
            if (_cdcContext == null)
                throw new InvalidOperationException("This data context only builds expression trees.");
            return _cdcContext.GetLocation(_cdcReferences, index);
        }
    }
}
