/*
 * Lists the collection names of one MongoDB database as a workflow activity. ExecuteWithTimeout
 * reads the client from the workflow's data context into a local, optionally turns Options JSON
 * into ListCollectionNamesOptions, and collects the names into an array. That array is also kept
 * in the public colNames field. ExecuteAsync races the work against TimeoutMS and returns a
 * delegate that writes the names to CollectionNames.
 */
using MelleRo.MongoDB.Activities.Properties;
using MongoDB.Bson;
using MongoDB.Driver;
using Newtonsoft.Json;
using System;
using System.Activities;
using System.ComponentModel;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;

namespace MelleRo.MongoDB.Activities
{
    [LocalizedDisplayName(nameof(Resources.ListCollections_DisplayName))]
    [LocalizedDescription(nameof(Resources.ListCollections_Description))]
    public class ListCollections : ContinuableAsyncCodeActivity
    {
        /// <summary>
        /// Written by ExecuteWithTimeout: the names of the latest run.
        /// </summary>
        public String[] colNames;

        #region Properties

        /// <summary>
        /// If set, continue executing the remaining activities even if the current activity has failed.
        /// </summary>
        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.ContinueOnError_DisplayName))]
        [LocalizedDescription(nameof(Resources.ContinueOnError_Description))]
        public override InArgument<bool> ContinueOnError { get; set; }

        [LocalizedDisplayName(nameof(Resources.ListCollections_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.ListCollections_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }

        [LocalizedDisplayName(nameof(Resources.ListCollections_Options_DisplayName))]
        [LocalizedDescription(nameof(Resources.ListCollections_Options_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Options { get; set; }

        [LocalizedDisplayName(nameof(Resources.ListCollections_CollectionNames_DisplayName))]
        [LocalizedDescription(nameof(Resources.ListCollections_CollectionNames_Description))]
        [LocalizedCategory(nameof(Resources.Output_Category))]
        public OutArgument<string[]> CollectionNames { get; set; }

        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
        [LocalizedDescription(nameof(Resources.Timeout_Description))]
        public InArgument<int> TimeoutMS { get; set; } = 60000;

        #endregion

        #region Constructors

        public ListCollections()
        {
        }

        #endregion


        #region Protected Methods

        /// <summary>
        /// Only Database must be bound, and Options is optional.
        /// </summary>
        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            if (Database == null)
            {
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
            }

            base.CacheMetadata(metadata);
        }

        protected override async Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            // Inputs
            var timeoutMS = TimeoutMS.Get(context);

            var executeTask = ExecuteWithTimeout(context, cancellationToken);

            // If the delay finishes first, or the token is cancelled, a TimeoutException is
            // thrown. Otherwise the awaited task gives the names or rethrows its own error.
            if (await Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                throw new TimeoutException(Resources.Timeout_Error);
            }

            // Await to handle any exceptions that occurred in ExecuteWithTimeout. If we don't, they get lost.
            var names = await executeTask;
            return (ctx) => {
                CollectionNames.Set(ctx, names);
            };

        }

        /// <summary>
        /// Unlike Find and Insert, the client and database here stay in locals, so the only
        /// instance state written is colNames.
        /// </summary>
        private async Task<String[]> ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default)
        {
            PropertyDescriptor prop = context.DataContext.GetProperties()["MongoClient"];
            MongoClient client = prop.GetValue(context.DataContext) as MongoClient;
            string databaseName = Database.Get(context);
            string optionsJSON = Options.Get(context);
            ListCollectionNamesOptions lsco = null;
            // Null or empty Options leaves lsco as null, so the driver lists every collection with
            // default settings. Otherwise Newtonsoft fills ListCollectionNamesOptions from the
            // JSON.
            if (!string.IsNullOrEmpty(optionsJSON))
            {
                lsco = JsonConvert.DeserializeObject<ListCollectionNamesOptions>(optionsJSON);
            }
            IMongoDatabase database = client.GetDatabase(databaseName);
            // The first await yields a cursor and the second drains it into a list. An empty
            // database gives an empty array.
            var names = (await (await database.ListCollectionNamesAsync(lsco, cancellationToken)).ToListAsync(cancellationToken)).ToArray();
            colNames = names;
            return names;
        }

        #endregion
    }
}
