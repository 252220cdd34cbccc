// Stand-in for UiPath.Shared.Activities.ContinuableAsyncNativeActivity: a native activity whose ExecuteAsync
// does the work and returns the action that schedules its children; ContinueOnError set to True swallows
// the error of that work.
using System;
using System.Activities;
using System.Threading;
using System.Threading.Tasks;

namespace UiPath.Shared.Activities
{
    public abstract class ContinuableAsyncNativeActivity : NativeActivity
    {
        public virtual InArgument<bool> ContinueOnError { get; set; }

        protected abstract Task<Action<NativeActivityContext>> ExecuteAsync(NativeActivityContext context, CancellationToken cancellationToken);

        protected override void CacheMetadata(NativeActivityMetadata metadata)
        {
            base.CacheMetadata(metadata);
            UnboundArguments.Fill(this);
        }

        protected override void Execute(NativeActivityContext context)
        {
            Action<NativeActivityContext> then;
            try
            {
                then = ExecuteAsync(context, CancellationToken.None).GetAwaiter().GetResult();
            }
            catch (Exception) when (ContinueOnError.Get(context))
            {
                return;
            }
            then?.Invoke(context);
        }
    }
}
