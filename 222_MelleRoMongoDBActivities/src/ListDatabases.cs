/*
 * Lists every database name on the MongoDB server as a workflow activity. ExecuteWithTimeout takes
 * the client from the workflow's data context and drains the database-name cursor into an array.
 * ExecuteAsync races that work against a delay of TimeoutMS, then returns a delegate that writes
 * the array to Databases.
 */
using MelleRo.MongoDB.Activities.Properties;
using MongoDB.Driver;
using System;
using System.Activities;
using System.ComponentModel;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;

namespace MelleRo.MongoDB.Activities
{
    [LocalizedDisplayName(nameof(Resources.ListDatabases_DisplayName))]
    [LocalizedDescription(nameof(Resources.ListDatabases_Description))]
    public class ListDatabases : ContinuableAsyncCodeActivity
    {
        #region Properties

        /// <summary>
        /// If set, continue executing the remaining activities even if the current activity has failed.
        /// </summary>
        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.ContinueOnError_DisplayName))]
        [LocalizedDescription(nameof(Resources.ContinueOnError_Description))]
        public override InArgument<bool> ContinueOnError { get; set; }

        [LocalizedDisplayName(nameof(Resources.ListDatabases_Databases_DisplayName))]
        [LocalizedDescription(nameof(Resources.ListDatabases_Databases_Description))]
        [LocalizedCategory(nameof(Resources.Output_Category))]
        public OutArgument<String[]> Databases { get; set; }

        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
        [LocalizedDescription(nameof(Resources.Timeout_Description))]
        public InArgument<int> TimeoutMS { get; set; } = 60000;

        #endregion

        #region Constructors

        public ListDatabases()
        {
        }

        #endregion

        #region Protected Methods

        /// <summary>
        /// No inputs besides TimeoutMS, so no binding is checked before deferring to the base.
        /// </summary>
        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            base.CacheMetadata(metadata);
        }

        protected override async Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            // Inputs
            var timeoutMS = TimeoutMS.Get(context);

            var executeTask = ExecuteWithTimeout(context, cancellationToken);

            // With the default 60000, the listing gets 60 seconds. A finished delay, including one
            // ended by cancellation, raises a TimeoutException instead of returning names.
            if (await Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                throw new TimeoutException(Resources.Timeout_Error);
            }

            // Await to handle any exceptions that occurred in ExecuteWithTimeout. If we don't, they get lost.
            var databasesNames = await executeTask;
            return (ctx) => {
                Databases.Set(ctx, databasesNames);
            };

        }

        private async Task<String[]> ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default)
        {
            PropertyDescriptor prop = context.DataContext.GetProperties()["MongoClient"];
            MongoClient client = prop.GetValue(context.DataContext) as MongoClient;
            // Needs a data context property named MongoClient. If it is missing, prop is null and
            // GetValue throws, and a value of another type makes client null here.
            var cursor = await client.ListDatabaseNamesAsync(cancellationToken);
            return (await cursor.ToListAsync<String>(cancellationToken)).ToArray();
        }

        #endregion
    }
}
