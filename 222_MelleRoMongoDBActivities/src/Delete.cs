/*
 * Deletes documents matching a JSON filter from a MongoDB collection, either a single match or
 * every match depending on DeleteType. ExecuteWithTimeout reads the client from the workflow data
 * context into a field and points the database field at the chosen database through SetDatabase.
 * It then converts the query with ConvertJSONtoBSON.Convert and calls DeleteOneDocument or
 * DeleteManyDocuments. ExecuteAsync races that work against a TimeoutMS delay; no result is
 * reported, so the delete count is discarded.
 */
using System;
using System.Activities;
using System.ComponentModel;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;
using MongoDB.Driver;
using MongoDB.Bson;
using MelleRo.MongoDB.Activities.Activities;
using MelleRo.MongoDB.Activities.Properties;

namespace MelleRo.MongoDB.Activities
{
    [LocalizedDisplayName(nameof(Resources.Delete_DisplayName))]
    [LocalizedDescription(nameof(Resources.Delete_Description))]
    public class Delete : ContinuableAsyncCodeActivity
    {
        /// <summary>
        /// Assigned on each run before SetDatabase; DeleteOneDocument and DeleteManyDocuments use
        /// the database derived from it, so they only work after SetDatabase has run.
        /// </summary>
        public MongoClient client;
        private IMongoDatabase database;
        #region Properties

        /// <summary>
        /// What type of delete to do
        /// </summary>
        [Category("Input")]
        [DisplayName("Delete type")]
        [Description("The type of delete to be executed")]
        public QueryTypeEnum DeleteType { get; set; }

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

        [LocalizedDisplayName(nameof(Resources.Delete_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.Delete_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }

        [LocalizedDisplayName(nameof(Resources.Delete_Collection_DisplayName))]
        [LocalizedDescription(nameof(Resources.Delete_Collection_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Collection { get; set; }

        [LocalizedDisplayName(nameof(Resources.Delete_Query_DisplayName))]
        [LocalizedDescription(nameof(Resources.Delete_Query_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Query { get; set; }

        #endregion Properties

        #region Implementation

        public Delete()
        {

        }
        protected void SetDatabase(string databaseName)
        {
            database = client.GetDatabase(databaseName);
        }

        /// <summary>
        /// Removes at most one document matching the filter; an empty filter {} matches any
        /// document, so one of them is removed.
        /// </summary>
        protected Task DeleteOneDocument(BsonDocument bson, string collectionName, CancellationToken cancellationToken = default(CancellationToken))
        {
            return database.GetCollection<BsonDocument>(collectionName)
                .DeleteOneAsync(bson, cancellationToken);
        }

        /// <summary>
        /// Removes every document matching the filter; with {} that empties the collection, though
        /// the collection itself remains.
        /// </summary>
        protected Task DeleteManyDocuments(BsonDocument bson, string collectionName, CancellationToken cancellationToken = default(CancellationToken))
        {
            return database.GetCollection<BsonDocument>(collectionName)
                .DeleteManyAsync(bson, cancellationToken);
        }

        /// <summary>
        /// Database, Collection and Query must be bound; DeleteType is a plain property set in the
        /// designer and is not checked.
        /// </summary>
        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            if (Database == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
            if (Collection == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Collection)));
            if (Query == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Query)));

            base.CacheMetadata(metadata);
        }

        protected async override Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            //inputs
            int timeoutMS = TimeoutMS.Get(context);

            // Task.Delay is created only after ExecuteWithTimeout returns its task at its first
            // await, so the time counted covers the delete itself.
            var executeTask = ExecuteWithTimeout(context, cancellationToken);
            //whenany will run a series of tasks simultaneously and return the one that first completes
            if (await System.Threading.Tasks.Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                throw new TimeoutException(Resources.Timeout_Error);
            }
            // Rethrows the delete's own exception if it faulted; the DeleteResult with the removed
            // count is not read.
            await executeTask;
            return ctx => {
            };
        }
        private async Task ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default(CancellationToken))
        {
            //inputs
            string DatabaseName = Database.Get(context);
            string CollectionName = Collection.Get(context);
            string query = Query.Get(context);

            var prop = context.DataContext.GetProperties()["MongoClient"];
            client = prop.GetValue(context.DataContext) as MongoClient;
            SetDatabase(DatabaseName);
            // Any value other than DeleteOne, including DeleteMany, takes the delete-many branch.
            if (DeleteType == QueryTypeEnum.DeleteOne)
            {
                BsonDocument bson = ConvertJSONtoBSON.Convert(query);
                await DeleteOneDocument(bson, CollectionName, cancellationToken);
            }
            else
            {

                BsonDocument bson = ConvertJSONtoBSON.Convert(query);
                await DeleteManyDocuments(bson, CollectionName, cancellationToken);
            }
        }
        #endregion
        /// <summary>
        /// Only selects the branch in ExecuteWithTimeout; DeleteOne is the default value 0, so an
        /// unset DeleteType deletes at most one document.
        /// </summary>
        public enum QueryTypeEnum
        {
            DeleteOne,
            DeleteMany
        }
    }
}
