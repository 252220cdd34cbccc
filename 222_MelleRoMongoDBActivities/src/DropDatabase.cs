using System;
using System.Activities;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;
using MelleRo.MongoDB.Activities.Properties;
using MongoDB.Driver;

namespace MelleRo.MongoDB.Activities
{
    /// <summary>
    /// Workflow step that drops a whole database, with all its collections, by name.
    /// </summary>
    [LocalizedDisplayName(nameof(Resources.DropDatabase_DisplayName))]
    [LocalizedDescription(nameof(Resources.DropDatabase_Description))]
    public class DropDatabase : ContinuableAsyncCodeActivity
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

        [LocalizedDisplayName(nameof(Resources.DropDatabase_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.DropDatabase_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }
        #endregion Properties

        #region Implementation

        public DropDatabase()
        {
        }

        /// <summary>
        /// Only the database name is required.
        /// </summary>
        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            if (Database == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
            base.CacheMetadata(metadata);
        }


        protected async override Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            //inputs
            int timeoutMS = TimeoutMS.Get(context);
            var executeTask = ExecuteWithTimeout(context, cancellationToken);
            //whenany will run a series of tasks simultaneously and return the one that first completes
            if (await System.Threading.Tasks.Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                // The drop is not cancelled here, so the database may still be removed after this
                // error.
                throw new TimeoutException(Resources.Timeout_Error);
            }
            await executeTask;
            return ctx => {
            };
        }
        private async Task ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default(CancellationToken))
        {
            //Load the client configured from the previous activity
            var prop = context.DataContext.GetProperties()["MongoClient"];
            // Null when the scope property holds no client, and the drop then throws.
            MongoClient client = prop.GetValue(context.DataContext) as MongoClient;

            string databaseName = Database.Get(context);

            // The asynchronous call lets ExecuteWithTimeout return its task before the drop
            // finishes, so the timeout race can observe it; the token cancels the drop.
            await client.DropDatabaseAsync(databaseName, cancellationToken);
        }
        #endregion
    }
}
