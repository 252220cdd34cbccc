/*
 * Runs a MongoDB find as a workflow activity and returns every matching document as a JSON string.
 * ExecuteWithTimeout takes the client from the workflow's data context. It turns optional Options
 * JSON into FindOptions and the Query text into a BsonDocument, sets the database field through
 * SetDatabase, and calls GetDocuments. ExecuteAsync races this against a delay of TimeoutMS, then
 * hands back a delegate that stores the strings in Result as an array. The client and database
 * fields are per-activity state that each run overwrites, in that order.
 */
using MelleRo.MongoDB.Activities.Activities;
using MelleRo.MongoDB.Activities.Properties;
using MongoDB.Bson;
using MongoDB.Bson.Serialization;
using MongoDB.Driver;
using Newtonsoft.Json;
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
    [LocalizedDisplayName(nameof(Resources.Find_DisplayName))]
    [LocalizedDescription(nameof(Resources.Find_Description))]
    public class Find : ContinuableAsyncCodeActivity
    {
        /// <summary>
        /// Set from the data context at the start of each run. SetDatabase reads it, and
        /// GetDocuments reads the database derived from it.
        /// </summary>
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

        [LocalizedDisplayName(nameof(Resources.Find_Query_DisplayName))]
        [LocalizedDescription(nameof(Resources.Find_Query_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Query { get; set; }

        [LocalizedDisplayName(nameof(Resources.Find_Options_DisplayName))]
        [LocalizedDescription(nameof(Resources.Find_Options_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Options { get; set; }

        [LocalizedDisplayName(nameof(Resources.Find_Result_DisplayName))]
        [LocalizedDescription(nameof(Resources.Find_Result_Description))]
        [LocalizedCategory(nameof(Resources.Output_Category))]
        public OutArgument<string[]> Result { get; set; }

        [LocalizedDisplayName(nameof(Resources.Find_Collection_DisplayName))]
        [LocalizedDescription(nameof(Resources.Find_Collection_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Collection { get; set; }

        [LocalizedDisplayName(nameof(Resources.Find_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.Find_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }

        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
        [LocalizedDescription(nameof(Resources.Timeout_Description))]
        public InArgument<int> TimeoutMS { get; set; } = 60000;

        #endregion

        #region Constructors

        public Find()
        {
        }

        #endregion

        #region Protected Methods

        protected void SetDatabase(string databaseName)
        {
            this.database = this.client.GetDatabase(databaseName);
        }


        /// <summary>
        /// Database, Collection and Query must be bound, and Options may be left empty. Only the
        /// binding is checked, not the value it yields at run time.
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

            if (Query == null)
            {
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Query)));
            }

            base.CacheMetadata(metadata);
        }

        /// <summary>
        /// Awaits the cursor, then loads the full result set into memory before converting. Each
        /// BsonDocument becomes one JSON string, in the order the cursor returns them. No match
        /// gives an empty list, which ends up as an empty array in Result.
        /// </summary>
        protected async Task<List<string>> GetDocuments(BsonDocument bson, string collectionName, FindOptions<BsonDocument> fo, CancellationToken cancellationToken = default)
        {
            List<BsonDocument> listed = await (await this.database.GetCollection<BsonDocument>(collectionName).FindAsync<BsonDocument>(bson, fo, cancellationToken)).ToListAsync<BsonDocument>(cancellationToken);
            List<string> list = new List<string>();
            foreach (BsonDocument item in listed)
            {
                list.Add(item.ToJson());
            }
            return list;
        }

        protected override async Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            // Inputs
            var timeoutMS = TimeoutMS.Get(context);

            var executeTask = ExecuteWithTimeout(context, cancellationToken);

            // Same race as the other activities: if the delay wins, or cancellation ends the
            // delay, a TimeoutException is thrown, and the find keeps running unless the token
            // stops it.
            if (await Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                throw new TimeoutException(Resources.Timeout_Error);
            }

            // Await to handle any exceptions that occurred in ExecuteWithTimeout. If we don't, they get lost.
            var result = await executeTask;
            // The list is turned into an array inside the delegate, so Result gets a string[]
            // whose length equals the number of documents found.
            return (ctx) => {
                Result.Set(ctx, result.ToArray());
            };

        }

        private async Task<List<string>> ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default)
        {
            // Needs a data context property named MongoClient. A missing property makes prop null
            // and throws on GetValue, and a value of another type leaves client null.
            PropertyDescriptor prop = context.DataContext.GetProperties()["MongoClient"];
            this.client = prop.GetValue(context.DataContext) as MongoClient;
            string query = Query.Get(context);
            string databaseName = Database.Get(context);
            string collection = Collection.Get(context);
            string optionsJSON = Options.Get(context);
            FindOptions<BsonDocument> fo = null;
            // Null or empty Options leaves fo as null, so the driver's default find settings
            // apply. Otherwise Newtonsoft maps JSON property names onto FindOptions, for example
            // {"Limit":5} sets Limit to 5.
            if (!string.IsNullOrEmpty(optionsJSON))
            {
                ConvertJSONtoBSON.Convert(optionsJSON);
                fo = JsonConvert.DeserializeObject<FindOptions<BsonDocument>>(optionsJSON);
            }
            this.SetDatabase(databaseName);
            // The converted query becomes the filter document for GetDocuments.
            var bsonQuery = ConvertJSONtoBSON.Convert(query);
            return await this.GetDocuments(bsonQuery, collection, fo, cancellationToken);
        }

        #endregion
    }


}
