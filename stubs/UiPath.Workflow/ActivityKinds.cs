// Stand-in for the workflow runtime's activity kinds that stand-ins and packages derive from
// (System.Activities): code, asynchronous code and native activities, all run synchronously.
namespace System.Activities
{
    public abstract class CodeActivity : Activity
    {
        protected abstract void Execute(CodeActivityContext context);

        /// <summary>
        /// Called on each run, with an empty base; the runtime calls it once while preparing the
        /// tree, and its base registers public arguments by reflection.
        /// </summary>
        protected virtual void CacheMetadata(CodeActivityMetadata metadata)
        {
        }

        internal override void InternalExecute(ActivityContext context)
        {
            var metadata = new CodeActivityMetadata();
            CacheMetadata(metadata);
            metadata.ThrowIfInvalid(this);
            Execute(new CodeActivityContext(context));
        }
    }

    public abstract class CodeActivity<TResult> : Activity<TResult>
    {
        protected abstract TResult Execute(CodeActivityContext context);

        protected virtual void CacheMetadata(CodeActivityMetadata metadata)
        {
        }

        internal override object Evaluate(ActivityContext context)
        {
            var metadata = new CodeActivityMetadata();
            CacheMetadata(metadata);
            metadata.ThrowIfInvalid(this);
            return Execute(new CodeActivityContext(context));
        }
    }

    /// <summary>Begun and waited for at once: nothing else runs meanwhile.</summary>
    public abstract class AsyncCodeActivity : Activity
    {
        protected abstract IAsyncResult BeginExecute(AsyncCodeActivityContext context, AsyncCallback callback, object state);

        protected abstract void EndExecute(AsyncCodeActivityContext context, IAsyncResult result);

        protected virtual void CacheMetadata(CodeActivityMetadata metadata)
        {
        }

        internal override void InternalExecute(ActivityContext context)
        {
            var metadata = new CodeActivityMetadata();
            CacheMetadata(metadata);
            metadata.ThrowIfInvalid(this);
            var asyncContext = new AsyncCodeActivityContext(context);
            // This callback does nothing; the runtime instead finishes the activity when the
            // callback is invoked.
            var result = BeginExecute(asyncContext, _ => { }, null);
            if (!result.IsCompleted)
                result.AsyncWaitHandle.WaitOne();
            EndExecute(asyncContext, result);
        }
    }

    public abstract class NativeActivity : Activity
    {
        protected abstract void Execute(NativeActivityContext context);

        protected virtual void CacheMetadata(NativeActivityMetadata metadata)
        {
        }

        internal override void InternalExecute(ActivityContext context)
        {
            var metadata = new NativeActivityMetadata();
            CacheMetadata(metadata);
            metadata.ThrowIfInvalid(this);
            var nativeContext = new NativeActivityContext(context);
            Execute(nativeContext);
            nativeContext.RunScheduled();
        }
    }
}
