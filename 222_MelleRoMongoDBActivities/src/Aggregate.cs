/*
 * Runs a MongoDB aggregation pipeline as a workflow activity and returns each resulting document
 * as a JSON string. ExecuteAsync starts ExecuteWithTimeout, which reads the client from the
 * enclosing workflow's data context and stores it in the client field. SetDatabase then fills the
 * database field, the pipeline and optional options are parsed from JSON, and ExecuteAggregate
 * runs the query. The query races a TimeoutMS delay, and the output is written only in the
 * completion callback.
 */
using System.Activities;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;
using MongoDB.Driver;
using MongoDB.Bson;
using MongoDB.Bson.Serialization;
using System;
using System.Collections.Generic;
using System.Linq;
using MelleRo.MongoDB.Activities.Activities;
using MelleRo.MongoDB.Activities.Properties;
using Newtonsoft.Json;
using System.IO;

namespace MelleRo.MongoDB.Activities
{
    [LocalizedDisplayName(nameof(Resources.Aggregate_DisplayName))]
    [LocalizedDescription(nameof(Resources.Aggregate_Description))]
    public class Aggregate : ContinuableAsyncCodeActivity
    {
        /// <summary>
        /// Filled from the workflow data context on every run; SetDatabase and ExecuteAggregate
        /// work through it, so it must be assigned before either is called.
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

        /// <summary>
        /// Timeout in milliseconds
        /// </summary>
        [LocalizedCategory(nameof(Resources.Common_Category))]
        [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
        [LocalizedDescription(nameof(Resources.Timeout_Description))]
        public InArgument<int> TimeoutMS { get; set; } = 60000;

        [LocalizedDisplayName(nameof(Resources.Aggregate_Database_DisplayName))]
        [LocalizedDescription(nameof(Resources.Aggregate_Database_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Database { get; set; }

        [LocalizedDisplayName(nameof(Resources.Aggregate_Pipeline_DisplayName))]
        [LocalizedDescription(nameof(Resources.Aggregate_Pipeline_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Pipeline { get; set; }

        [LocalizedDisplayName(nameof(Resources.Aggregate_Options_DisplayName))]
        [LocalizedDescription(nameof(Resources.Aggregate_Options_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Options { get; set; }

        [LocalizedDisplayName(nameof(Resources.Aggregate_Collection_DisplayName))]
        [LocalizedDescription(nameof(Resources.Aggregate_Collection_Description))]
        [LocalizedCategory(nameof(Resources.Input_Category))]
        public InArgument<string> Collection { get; set; }

        /// <summary>
        /// Holds one JSON string per document returned by the pipeline, in cursor order; an
        /// aggregation that produces no documents yields an empty array.
        /// </summary>
        [LocalizedDisplayName(nameof(Resources.Aggregate_Result_DisplayName))]
        [LocalizedDescription(nameof(Resources.Aggregate_Result_Description))]
        [LocalizedCategory(nameof(Resources.Output_Category))]
        public OutArgument<string[]> Result { get; set; }

        #endregion Properties

        #region Implementation

        public Aggregate()
        {
        }


        /// <summary>
        /// Database, Pipeline and Collection must be bound; a missing one is reported as a
        /// validation error naming that property before the workflow runs.
        /// </summary>
        protected override void CacheMetadata(CodeActivityMetadata metadata)
        {
            if (Database == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
            if(Pipeline == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Pipeline)));
            if (Collection == null)
                metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Collection)));

            base.CacheMetadata(metadata);
        }
        protected void SetDatabase(string databaseName)
        {

            database = client.GetDatabase(databaseName);
        }

        /// <summary>
        /// The outer await gets the cursor from AggregateAsync and ToListAsync drains every batch
        /// into memory, so the whole result set is held at once before conversion. For example, a
        /// $group stage yielding two groups gives a list of two strings.
        /// </summary>
        protected async Task<List<String>> ExecuteAggregate(PipelineDefinition<BsonDocument, BsonDocument> pipeline, string collectionName, AggregateOptions options, CancellationToken cancellationToken = default(CancellationToken))
        {

            var results = await (await database
                .GetCollection<BsonDocument>(collectionName)
                .AggregateAsync(pipeline, options, cancellationToken))
                .ToListAsync(cancellationToken);
            Console.WriteLine(results.Count);
            var ret = new List<String>();
            foreach(var d in results)
            {
                ret.Add(d.ToJson());
            }
            return ret;
        }

        /// <summary>
        /// Expects the pipeline as a JSON array of stage documents, e.g.
        /// [{"$match":{"status":"A"}},{"$limit":5}] becomes two BsonDocuments, one per stage. Any
        /// deserialization failure is replaced by a plain Exception reading "Invalid JSON", so the
        /// parser's own message is not passed on.
        /// </summary>
        protected List<BsonDocument> ConvertJSONArrayToBSONArray(string json)
        {
            try
            {
                List<BsonDocument> array = BsonSerializer.Deserialize<List<BsonDocument>>(json);
                return array;
            }
            catch (Exception)
            {
                throw new Exception("Invalid JSON");
            }
        }



        /// <summary>
        /// A TimeoutMS of -1 makes Task.Delay wait without limit, and any value below -1 makes it
        /// throw ArgumentOutOfRangeException; the default of 60000 is one minute.
        /// </summary>
        protected async override Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
        {
            //inputs
            int timeoutMS = TimeoutMS.Get(context);

            // Started before the timer; the client lookup and the JSON parsing are done before the
            // query's first wait, so the timeout counts the query.
            var executeTask = ExecuteWithTimeout(context, cancellationToken);
            //whenany will run a series of tasks simultaneously and return the one that first completes
            if (await System.Threading.Tasks.Task.WhenAny(executeTask, Task.Delay(timeoutMS, cancellationToken)) != executeTask)
            {
                // Raised when the delay wins; the query task is left running.
                throw new TimeoutException(Resources.Timeout_Error);
            }
            // Awaiting the finished task again unwraps its array and rethrows the query's own
            // exception if it faulted.
            var res = await executeTask;
            //take the string returned and set it to our configured variable
            return (ctx) => {
                // The runtime runs this callback after the task completes, and the output argument
                // is assigned through the context it supplies.
                Result.Set(ctx, res);
            };
        }
        private async Task<string[]> ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default(CancellationToken))
        {
            //Load the client configured from the previous activity
            var prop = context.DataContext.GetProperties()["MongoClient"];
            // Requires a data-context property named "MongoClient" holding a MongoClient; a value
            // of another type casts to null and SetDatabase then throws a NullReferenceException.
            client = prop.GetValue(context.DataContext) as MongoClient; 
            string databaseName = Database.Get(context);
            string pipelineString = Pipeline.Get(context);
            string optionsString = Options.Get(context);
            string col = Collection.Get(context);
            SetDatabase(databaseName);
            var pipeline = PipelineDefinition<BsonDocument, BsonDocument>.Create(ConvertJSONArrayToBSONArray(pipelineString).ToArray());
            AggregateOptions options = null;
            // A null or empty Options string leaves options null so the driver uses its defaults;
            // otherwise Json.NET maps the JSON onto AggregateOptions properties, e.g.
            // {"AllowDiskUse":true}.
            if (!string.IsNullOrEmpty(optionsString))
            {
                options = JsonConvert.DeserializeObject<AggregateOptions>(optionsString);
            }
            return (await ExecuteAggregate(pipeline, col, options, cancellationToken)).ToArray();
        }
        #endregion
    }
}
