// Stand-in for UiPath.Shared.Activities.ContinuableAsyncCodeActivity: an asynchronous code activity whose
// ExecuteAsync does the work and returns the action that sets its outputs; ContinueOnError set to True
// swallows its error.
using System;
using System.Activities;
using System.Threading;
using System.Threading.Tasks;

namespace UiPath.Shared.Activities
{
    public abstract class ContinuableAsyncCodeActivity : AsyncCodeActivity
    {
        public virtual InArgument<bool> ContinueOnError { get; set; }

        protected abstract Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken);

        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            base.CacheMetadata(metadata);
            UnboundArguments.Fill(this);
        }

        protected override IAsyncResult BeginExecute(AsyncCodeActivityContext context, AsyncCallback callback, object state)
        {
            // This stub passes CancellationToken.None, so cancelling the workflow never signals
            // ExecuteAsync, unlike UiPath's class, which cancels the token it hands to
            // ExecuteAsync.
            var task = ExecuteAsync(context, CancellationToken.None);
            task.ContinueWith(t => callback?.Invoke(t));
            return task;
        }

        protected override void EndExecute(AsyncCodeActivityContext context, IAsyncResult result)
        {
            try
            {
                ((Task<Action<AsyncCodeActivityContext>>)result).GetAwaiter().GetResult()?.Invoke(context);
            }
            catch (Exception) when (ContinueOnError.Get(context))
            {
            }
        }
    }
}
