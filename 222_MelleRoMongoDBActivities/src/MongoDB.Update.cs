/*
 * Runs one MongoDB write against a collection, choosing UpdateOne, UpdateMany or ReplaceOne from
 * the UpdateType property. ExecuteAsync races ExecuteWithTimeout against a delay of TimeoutMS
 * milliseconds. ExecuteWithTimeout reads the client that the enclosing scope placed in the data
 * context and stores it in the client field. It then selects the database through SetDatabase and
 * only after that calls one of the three operation methods, which all read the database field. The
 * selection and update queries arrive as JSON text and become BSON documents first, and optional
 * JSON options become UpdateOptions.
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
using MelleRo.MongoDB.Activities.Properties;
using MelleRo.MongoDB.Activities.Activities;

namespace MelleRo.MongoDB.Activities
{
    [LocalizedDisplayName(nameof(Resources.Update_DisplayName))]
    [LocalizedDescription(nameof(Resources.Update_Description))]
    public class Update : ContinuableAsyncCodeActivity
    {
        #region Properties

        /// <summary>
        /// Both fields are overwritten on every execution, so the operation methods use the current
        /// run's client and database only after SetDatabase has been called.
        /// </summary>
        public MongoClient client;
        IMongoDatabase database;
        /// <summary>
        /// Gets or sets the type of the update to be executed:  UpdateOne, UpdateMany or Replace
        /// </summary>
        [Category("Input")]
        [RequiredArgument]
        [DisplayName("Update type")]
        [Description("The type of update to be executed. The options are: UpdateOne, UpdateMany or ReplaceOne.")]
        public QueryTypeEnum UpdateType { get; set; }


        /// <summary>
        /// If set, continue executing the remaining activities even if the current activity has failed. post-implemented by the framework.
        /// </summary>
        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.ContinueOnError_DisplayName))]
        [LocalizedDescription(nameof(Resources.ContinueOnError_Description))]
        public override InArgument<bool> ContinueOnError { get; set; }
        
        [LocalizedDisplayName(nameof(Resources.Update_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.Update_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }

        [LocalizedDisplayName(nameof(Resources.Update_Collection_DisplayName))]
        [LocalizedDescription(nameof(Resources.Update_Collection_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Collection { get; set; }
        
        [LocalizedDisplayName(nameof(Resources.Update_SelectionQuery_DisplayName))]
        [LocalizedDescription(nameof(Resources.Update_SelectionQuery_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> SelectionQuery { get; set; }
        
        [LocalizedDisplayName(nameof(Resources.Update_UpdateQuery_DisplayName))]
        [LocalizedDescription(nameof(Resources.Update_UpdateQuery_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> UpdateQuery { get; set; }

        [LocalizedDisplayName(nameof(Resources.Update_Options_DisplayName))]
        [LocalizedDescription(nameof(Resources.Update_Options_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Options { get; set; }

        /// <summary>
        /// Maximum time in milliseconds to wait for the operation to complete.
        /// </summary>
        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
        [LocalizedDescription(nameof(Resources.Timeout_Description))]
        public InArgument<int> TimeoutMS { get; set; } = 60000;
        #endregion

        #region GeneralConstructors

        public Update()
        {
        }

        #endregion 
        #region Mongo Setters

        /// <summary>
        /// Needs client to be set already; ExecuteWithTimeout assigns it from the data context just
        /// before calling this.
        /// </summary>
        protected void SetDatabase(string databaseName)
        {
               database = client.GetDatabase(databaseName);
              
        }
        #endregion
        #region Mongo Operation Methods
        /// <summary>
        /// Changes at most the first document that matches filter; with options null the driver
        /// defaults apply, so there is no upsert.
        /// </summary>
        protected Task UpdateOneDocument(BsonDocument filter,BsonDocument update,string collectionName, UpdateOptions options=null, CancellationToken cancellationToken = default)
        {
            var collection = database.GetCollection<BsonDocument>(collectionName);
            return collection.UpdateOneAsync(filter,update,options,cancellationToken);
        }

        /// <summary>
        /// Same call shape as UpdateOneDocument, but every matching document receives update.
        /// </summary>
        protected Task UpdateManyDocuments(BsonDocument filter,BsonDocument update,string collectionName , UpdateOptions options = null, CancellationToken cancellationToken = default)
        {
            var collection = database.GetCollection<BsonDocument>(collectionName);
			return collection.UpdateManyAsync(filter, update, options, cancellationToken);
        }

        /// <summary>
        /// Here update is the whole replacement document, not an update built from operators such
        /// as $set; the matched document's content is replaced by it.
        /// </summary>
        protected Task ReplaceOneDocument(BsonDocument filter,BsonDocument update,string collectionName, UpdateOptions options = null, CancellationToken cancellationToken = default)
        {
            var collection = database.GetCollection<BsonDocument>(collectionName);
			return collection.ReplaceOneAsync(filter, update, options, cancellationToken);
        }
        #endregion
        #region	Protected Methods

        /// <summary>
        /// Checks only that the four required arguments are bound, not that their values are
        /// non-empty; Options and TimeoutMS may stay unbound. The base call still has to run so the
        /// arguments get registered.
        /// </summary>
        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            if (Database == null) metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
            if (Collection == null) metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Collection)));
            if (SelectionQuery == null) metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(SelectionQuery)));
            if (UpdateQuery == null) metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(UpdateQuery)));
            base.CacheMetadata(metadata);
        }
        protected override async Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            // Task.Delay treats -1 as no limit and throws on other negative values; with 0 the
            // delay is already complete, so the operation counts as timed out unless it has
            // finished too.
            int timeout = TimeoutMS.Get(context);
            
            // Check for timeout
            var task = ExecuteWithTimeout(context, cancellationToken);
            // If the delay wins the race, the operation task is not awaited here and a
            // TimeoutException is raised instead.
            if (await Task.WhenAny(task, Task.Delay(timeout, cancellationToken)) != task)
            {
                throw new TimeoutException(Resources.Timeout_Error);
            }
            // Awaiting the finished task again rethrows any driver or parsing error it ended with.
            await task;
            
            // The activity has no output arguments, so the completion callback has nothing to set.
            return (ctx) => {};
        }
        
        private async Task ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default)
        {
            // The key matches the name of the delegate argument that MongoDBApplicationScope
            // passes to its Body, so this works only inside that scope; elsewhere no descriptor is
            // found and the lookup fails.
            var propertyDescriptor = context.DataContext.GetProperties()["MongoClient"];
            client = propertyDescriptor.GetValue(context.DataContext) as MongoClient;
			string dbName = Database.Get(context);
			string collectionName = Collection.Get(context);
			string selectionQuery = SelectionQuery.Get(context);
			string updateQuery = UpdateQuery.Get(context);
            var options = Options.Get(context);

			SetDatabase(dbName);

			// Both queries are parsed from text into BsonDocument values; for example, a filter of
			// {"name":"a"} with an update of {"$set":{"age":3}} sets the age field of a matched
			// document.
			var filter = ConvertJSONtoBSON.Convert(selectionQuery);
			var update = ConvertJSONtoBSON.Convert(updateQuery);
            UpdateOptions updateOptions = null;
            // A null or empty Options value keeps updateOptions null; otherwise properties are
            // matched by name, so {"IsUpsert":true} inserts a new document when nothing matches
            // the filter.
            if (!string.IsNullOrEmpty(options))
            {
                ConvertJSONtoBSON.Convert(options);
                updateOptions = Newtonsoft.Json.JsonConvert.DeserializeObject<UpdateOptions>(options);
            }


			// There is no default branch; each of the three enum members maps to exactly one
			// operation method.
			switch (UpdateType)
			{
				case QueryTypeEnum.UpdateOne:
					await UpdateOneDocument(filter, update, collectionName, updateOptions, cancellationToken);
					break;
				case QueryTypeEnum.UpdateMany:
					await UpdateManyDocuments(filter, update, collectionName ,updateOptions, cancellationToken);
					break;
				case QueryTypeEnum.ReplaceOne:
					await ReplaceOneDocument(filter, update, collectionName, updateOptions, cancellationToken);
					break;
			}
        }
        #endregion
        #region Attributes
        public enum QueryTypeEnum
        {
            UpdateOne,
            UpdateMany,
            ReplaceOne
        }
        #endregion
    }
}
