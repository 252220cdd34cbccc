/*
 * Drops one collection from a MongoDB database as a workflow activity. ExecuteWithTimeout fetches
 * the client from the enclosing data context and calls DropCollectionAsync. ExecuteAsync races
 * that task against a TimeoutMS delay and raises TimeoutException when the delay finishes first,
 * without cancelling the drop. The completion callback sets nothing, as there is no output.
 */
using System;
using System.Activities;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;
using MelleRo.MongoDB.Activities.Properties;
using MongoDB.Driver;
using Newtonsoft.Json;

namespace MelleRo.MongoDB.Activities
{
    [LocalizedDisplayName(nameof(Resources.DropCollection_DisplayName))]
    [LocalizedDescription(nameof(Resources.DropCollection_Description))]
    public class DropCollection : ContinuableAsyncCodeActivity
    {
        #region Properties

        /// <summary>
        /// If set, continue executing the remaining activities even if the current activity has failed.
        /// </summary>
        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.ContinueOnError_DisplayName))]
        [LocalizedDescription(nameof(Resources.ContinueOnError_Description))]
        public override InArgument<bool> ContinueOnError { get; set; }

        /// <summary>
        /// Timeout in milliseconds
        /// </summary>
        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
        [LocalizedDescription(nameof(Resources.Timeout_Description))]
        public InArgument<int> TimeoutMS { get; set; } = 60000;

        [LocalizedDisplayName(nameof(Resources.DropCollection_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.DropCollection_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }

        [LocalizedDisplayName(nameof(Resources.DropCollection_Collection_DisplayName))]
        [LocalizedDescription(nameof(Resources.DropCollection_Collection_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Collection { get; set; }

        #endregion Properties

        #region Implementation

        public DropCollection()
        {
        }

        /// <summary>
        /// Database and Collection must be bound, else a validation error naming the property is
        /// reported before the workflow can run.
        /// </summary>
        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            if (Database == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
            if (Collection == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Collection)));
            base.CacheMetadata(metadata);
        }


        protected async override Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            //inputs
            int timeoutMS = TimeoutMS.Get(context);
            // Started first so the client lookup runs synchronously before the timer exists; only
            // the wait on the server counts toward TimeoutMS.
            var executeTask = ExecuteWithTimeout(context, cancellationToken);
            //whenany will run a series of tasks simultaneously and return the one that first completes
            if (await System.Threading.Tasks.Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                // The collection may still be dropped after this exception, because the drop task
                // keeps running.
                throw new TimeoutException(Resources.Timeout_Error);
            }
            // Surfaces any server or driver error from the drop as the activity's exception.
            await executeTask;
            return ctx => {
            };
        }
        private async Task ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default(CancellationToken))
        {
            //Load the client configured from the previous activity
            var prop = context.DataContext.GetProperties()["MongoClient"];
            // Requires a data-context property named "MongoClient" holding a MongoClient; a value
            // of another type casts to null and the later GetDatabase call throws.
            MongoClient client = prop.GetValue(context.DataContext) as MongoClient;

            string databaseName = Database.Get(context);
            string collectionName = Collection.Get(context);

            // The asynchronous call lets ExecuteWithTimeout return its task before the drop
            // finishes, so the timeout race can observe it; the token cancels the drop.
            await client.GetDatabase(databaseName).DropCollectionAsync(collectionName, cancellationToken);
        }
        #endregion
    }
}
