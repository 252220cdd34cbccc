/*
 * Creates a MongoDB collection from a workflow activity, optionally with creation settings
 * supplied as JSON. ExecuteWithTimeout reads the client from the enclosing data context, builds
 * CreateCollectionOptions and issues the create. ExecuteAsync races that task against a TimeoutMS
 * delay and throws TimeoutException if the delay finishes first. Nothing is output, so the
 * completion callback is empty.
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
    [LocalizedDisplayName(nameof(Resources.CreateCollection_DisplayName))]
    [LocalizedDescription(nameof(Resources.CreateCollection_Description))]
    public class CreateCollection : ContinuableAsyncCodeActivity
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

        [LocalizedDisplayName(nameof(Resources.CreateCollection_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.CreateCollection_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }

        [LocalizedDisplayName(nameof(Resources.CreateCollection_Collection_DisplayName))]
        [LocalizedDescription(nameof(Resources.CreateCollection_Collection_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Collection { get; set; }

        /// <summary>
        /// Optional JSON for CreateCollectionOptions; when null or empty, the create is issued with
        /// options left null.
        /// </summary>
        [LocalizedDisplayName(nameof(Resources.CreateCollection_Options_DisplayName))]
        [LocalizedDescription(nameof(Resources.CreateCollection_Options_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Options { get; set; }
        #endregion Properties

        #region Implementation

        public CreateCollection()
        {
        }

        /// <summary>
        /// Database and Collection must be bound; otherwise a validation error naming the property
        /// is reported at design time.
        /// </summary>
        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            if (Database == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
            if( Collection == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Collection)));
            base.CacheMetadata(metadata);
        }


        protected async override Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            //inputs
            int timeoutMS = TimeoutMS.Get(context);
            // ExecuteWithTimeout runs synchronously up to its first await, so the client lookup
            // and option parsing happen before the delay is created and are not counted against
            // TimeoutMS.
            var executeTask = ExecuteWithTimeout(context, cancellationToken);
            //whenany will run a series of tasks simultaneously and return the one that first completes
            if (await System.Threading.Tasks.Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                throw new TimeoutException(Resources.Timeout_Error);
            }
            // Awaiting the completed task rethrows any error from the create, such as the server's
            // error when the collection already exists.
            await executeTask;
            // The callback is empty because the activity has no output argument to set.
            return ctx => { 
            };
        }
        private async Task ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default(CancellationToken))
        {
            //Load the client configured from the previous activity
            var prop = context.DataContext.GetProperties()["MongoClient"];
            // Needs a "MongoClient" data-context property holding a MongoClient; each run reads it
            // afresh and keeps it only in this local.
            MongoClient client = prop.GetValue(context.DataContext) as MongoClient;

            string databaseName = Database.Get(context);
            string collectionName = Collection.Get(context);

            string optionsString = Options.Get(context);
            CreateCollectionOptions options = null;
            if (!string.IsNullOrEmpty(optionsString))
            {
                // Json.NET maps the JSON onto CreateCollectionOptions properties, e.g.
                // {"Capped":true,"MaxSize":1048576} asks for a capped collection of at most 1 MiB.
                options = JsonConvert.DeserializeObject<CreateCollectionOptions>(optionsString);
            }
            // The asynchronous call lets ExecuteWithTimeout return its task before the create
            // finishes, so the timeout race can observe it; the token cancels the create.
            await client.GetDatabase(databaseName).CreateCollectionAsync(collectionName, options, cancellationToken);
        }
        #endregion
    }
}
