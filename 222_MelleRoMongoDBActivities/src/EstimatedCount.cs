/*
 * Inserts one or many JSON documents into a MongoDB collection as a workflow activity.
 * ExecuteWithTimeout reads the client from the workflow's data context and selects the database
 * through SetDatabase. It then picks a path by the shape of the trimmed QueryData text: text
 * wrapped in square brackets goes through ConvertJSONArrayToBSONArray to InsertManyDocuments, and
 * anything else goes through ConvertJSONtoBSON.Convert to InsertOneDocument. ExecuteAsync races
 * that work against TimeoutMS and returns a delegate with no output to set.
 */
using MelleRo.MongoDB.Activities.Properties;
using MongoDB.Bson;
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
    [LocalizedDisplayName(nameof(Resources.EstimatedCount_DisplayName))]
    [LocalizedDescription(nameof(Resources.EstimatedCount_Description))]
    public class EstimatedCount : ContinuableAsyncCodeActivity
    {
        /// <summary>
        /// Both fields are rewritten on each run. ExecuteWithTimeout assigns client, and
        /// SetDatabase derives database from it, so SetDatabase fails if it is called before a
        /// client is set.
        /// </summary>
        private MongoClient client;
        private IMongoDatabase database;

        #region Properties

        /// <summary>
        /// If set, continue executing the remaining activities even if the current activity has failed.
        /// </summary>
        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.ContinueOnError_DisplayName))]
        [LocalizedDescription(nameof(Resources.ContinueOnError_Description))]
        public override InArgument<bool> ContinueOnError { get; set; }

        [LocalizedDisplayName(nameof(Resources.EstimatedCount_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.EstimatedCount_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }

        [LocalizedDisplayName(nameof(Resources.EstimatedCount_Collection_DisplayName))]
        [LocalizedDescription(nameof(Resources.EstimatedCount_Collection_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Collection { get; set; }

        [LocalizedDisplayName(nameof(Resources.EstimatedCount_NumberOfDocuments_DisplayName))]
        [LocalizedDescription(nameof(Resources.EstimatedCount_NumberOfDocuments_Description))]
        [LocalizedCategory(nameof(Resources.Output_Category))]
        public OutArgument<long> NumberOfDocuments { get; set; }

        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
        [LocalizedDescription(nameof(Resources.Timeout_Description))]
        public InArgument<int> TimeoutMS { get; set; } = 60000;

        #endregion

        #region Constructors

        public EstimatedCount()
        {
        }

        #endregion


        #region Protected Methods

        protected void SetDatabase(string databaseName)
        {
            this.database = this.client.GetDatabase(databaseName);
        }

        /// <summary>
        /// Passes null options, so the driver's defaults apply. The count is an estimate taken from
        /// collection metadata rather than a count of matching documents, so it can differ from an
        /// exact count.
        /// </summary>
        protected Task<long> EstimatedDocuments(string collectionName, CancellationToken cancellationToken = default)
        {
            return this.database.GetCollection<BsonDocument>(collectionName).EstimatedDocumentCountAsync(null, cancellationToken);
        }
        #endregion

        #region Protected Methods

        /// <summary>
        /// Checks only that Database and Collection are bound to an expression. A bound argument
        /// whose value is null at run time still passes here.
        /// </summary>
        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            if (Database == null)
            {
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
            }

            if (Collection == null)
            {
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Collection)));
            }

            base.CacheMetadata(metadata);
        }

        protected override async Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            // Inputs
            var timeoutMS = TimeoutMS.Get(context);

            var executeTask = ExecuteWithTimeout(context, cancellationToken);

            // With the default TimeoutMS of 60000, the work gets 60 seconds. If the delay finishes
            // first, or the token is cancelled and the delay ends as cancelled, a TimeoutException
            // is thrown. The count task is stopped only through the same token, not because the
            // delay won. A value of -1 waits without limit, and other negative values make
            // Task.Delay throw.
            if (await Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                throw new TimeoutException(Resources.Timeout_Error);
            }

            // Await to handle any exceptions that occurred in ExecuteWithTimeout. If we don't, they get lost.
            var numberOfRes = await executeTask;
            // The count is captured here, and the delegate writes it through the context it is
            // handed, not through the context of this method.
            return (ctx) => {
                NumberOfDocuments.Set(ctx, numberOfRes);
            };
        }

        private async Task<long> ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default)
        {
            // Expects a data context property named MongoClient. If there is none, prop is null
            // and GetValue throws. A value of another type becomes a null client that fails later
            // in SetDatabase.
            PropertyDescriptor prop = context.DataContext.GetProperties()["MongoClient"];
            this.client = prop.GetValue(context.DataContext) as MongoClient;
            string databaseName = Database.Get(context);
            string collectionName = Collection.Get(context);
            this.SetDatabase(databaseName);
            return await this.EstimatedDocuments(collectionName, cancellationToken);
        }

        #endregion
    }


}
