/*
 * Inserts one or many JSON documents into a MongoDB collection as a workflow activity.
 * ExecuteWithTimeout reads the client from the workflow's data context and selects the database
 * through SetDatabase. It then picks a path by the shape of the trimmed QueryData text: text
 * wrapped in square brackets goes through ConvertJSONArrayToBSONArray to InsertManyDocuments, and
 * anything else goes through ConvertJSONtoBSON.Convert to InsertOneDocument. ExecuteAsync races
 * that work against TimeoutMS and returns a delegate with no output to set.
 */
using MelleRo.MongoDB.Activities.Activities;
using MelleRo.MongoDB.Activities.Properties;
using MongoDB.Bson;
using MongoDB.Bson.Serialization;
using MongoDB.Driver;
using System;
using System.Activities;
using System.Collections.Generic;
using System.ComponentModel;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;

namespace MelleRo.MongoDB.Activities
{
    [LocalizedDisplayName(nameof(Resources.Insert_DisplayName))]
    [LocalizedDescription(nameof(Resources.Insert_Description))]
    public class Insert : ContinuableAsyncCodeActivity
    {
        public MongoClient client;
        private IMongoDatabase database;

        #region Properties

        /// <summary>
        /// If set, continue executing the remaining activities even if the current activity has failed.
        /// </summary>
        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.ContinueOnError_DisplayName))]
        [LocalizedDescription(nameof(Resources.ContinueOnError_Description))]
        public override InArgument<bool> ContinueOnError { get; set; }

        [LocalizedDisplayName(nameof(Resources.Insert_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.Insert_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }

        [LocalizedDisplayName(nameof(Resources.Insert_Collection_DisplayName))]
        [LocalizedDescription(nameof(Resources.Insert_Collection_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Collection { get; set; }

        [LocalizedDisplayName(nameof(Resources.Insert_QueryData_DisplayName))]
        [LocalizedDescription(nameof(Resources.Insert_QueryData_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> QueryData { get; set; }

        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
        [LocalizedDescription(nameof(Resources.Timeout_Description))]
        public InArgument<int> TimeoutMS { get; set; } = 60000;

        #endregion

        #region Constructors

        public Insert()
        {
        }

        #endregion

        #region Protected Methods

        /// <summary>
        /// Requires Database, Collection and QueryData to be bound. Whether the values are null is
        /// not checked here.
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

            if (QueryData == null)
            {
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(QueryData)));
            }

          
            base.CacheMetadata(metadata);
        }

        protected void SetDatabase(string databaseName)
        {
            this.database = this.client.GetDatabase(databaseName);
        }

        /// <summary>
        /// Uses the database field, so SetDatabase has to run first. Null options mean the driver's
        /// default insert settings.
        /// </summary>
        public Task InsertOneDocument(BsonDocument bson, string collectionName, CancellationToken cancellationToken = default)
        {
            return this.database.GetCollection<BsonDocument>(collectionName).InsertOneAsync(bson, null, cancellationToken);
        }

        /// <summary>
        /// Any exception from the BSON deserializer is replaced by a plain Exception with the
        /// message "Invalid JSON", and the original is not attached as the inner exception.
        /// </summary>
        public List<BsonDocument> ConvertJSONArrayToBSONArray(string json)
        {
            try
            {
                return BsonSerializer.Deserialize<List<BsonDocument>>(json);
            }
            catch (Exception)
            {

                throw new Exception("Invalid JSON");
            }
        }

        /// <summary>
        /// Sends the whole list in one InsertManyAsync call with default options, and relies on
        /// SetDatabase having set the database field.
        /// </summary>
        public Task InsertManyDocuments(List<BsonDocument> bsonList, string collectionName, CancellationToken cancellationToken = default)
        {
            return this.database.GetCollection<BsonDocument>(collectionName).InsertManyAsync(bsonList, null, cancellationToken);
        }
        protected override async Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            // Inputs
            var timeoutMS = TimeoutMS.Get(context);

            var executeTask = ExecuteWithTimeout(context, cancellationToken);

            // If the delay ends first, whether from the timeout or from cancellation, a
            // TimeoutException is raised. The insert itself stops only through the shared token,
            // so some documents can already be written when the timeout fires.
            if (await Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                throw new TimeoutException(Resources.Timeout_Error);
            }

            // Await to handle any exceptions that occurred in ExecuteWithTimeout. If we don't, they get lost.
            await executeTask;
            // Insert has no output argument, so the completion delegate does nothing.
            return (ctx) => { };
        }

        private async Task ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default)
        {
            // Depends on a data context property named MongoClient. Without it prop is null and
            // GetValue throws.
            PropertyDescriptor prop = context.DataContext.GetProperties()["MongoClient"];
            this.client = prop.GetValue(context.DataContext) as MongoClient;
            string queryData = QueryData.Get(context);
            string databaseName = Database.Get(context);
            string collection = Collection.Get(context);


            this.SetDatabase(databaseName);
            // check if it is a list or a single document
            queryData = queryData.Trim();

            // The text is trimmed first, so leading or trailing spaces do not affect the choice.
            // For example, " [{\"a\":1},{\"a\":2}] " becomes an array of two documents and one
            // InsertMany call, while "{\"a\":1}" inserts a single document. A null QueryData value
            // throws at Trim.
            if (queryData.StartsWith("[") && queryData.EndsWith("]"))
            {
                // convert to list
                List<BsonDocument> bsonList = this.ConvertJSONArrayToBSONArray(queryData);
                await this.InsertManyDocuments(bsonList, collection, cancellationToken);
            }
            else
            {
                // convert to BSON Document
                var bsonQuery = ConvertJSONtoBSON.Convert(queryData);
                await this.InsertOneDocument(bsonQuery, collection, cancellationToken);
            }


        }

        #endregion
    }


}
