/*
 * Runs a database command given as JSON and returns the server's reply as text. ExecuteAsync races
 * ExecuteWithTimeout against a TimeoutMS delay and, on success, hands the reply to a callback that
 * writes it to Result. ExecuteWithTimeout takes the client from the scope's data context and wraps
 * the command text in a JsonCommand. It reads a ReadPreference from the Options JSON when one is
 * given, runs the command and also keeps the reply in res.
 */
using System;
using System.Activities;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;
using MongoDB.Driver;
using MongoDB.Bson;
using MelleRo.MongoDB.Activities.Properties;
using Newtonsoft.Json;

namespace MelleRo.MongoDB.Activities;

[LocalizedDisplayName(nameof(Resources.RunCommand_DisplayName))]
[LocalizedDescription(nameof(Resources.RunCommand_Description))]
public class RunCommand : ContinuableAsyncCodeActivity
{
    #region Properties
    /// <summary>
    /// If set, continue executing the remaining activities even if the current activity has failed. post-implemented by the framework.
    /// </summary>
    [LocalizedCategory(nameof(Resources.Common_Category))]
    [LocalizedDisplayName(nameof(Resources.ContinueOnError_DisplayName))]
    [LocalizedDescription(nameof(Resources.ContinueOnError_Description))]
    public override InArgument<bool> ContinueOnError { get; set; }
    
    [LocalizedDisplayName(nameof(Resources.RunCommand_Database_DisplayName))]
    [LocalizedDescription(nameof(Resources.RunCommand_Database_Description))]
    [LocalizedCategory(nameof(Resources.Input_Category))]
    public InArgument<string> Database { get; set; }
    
    [LocalizedDisplayName(nameof(Resources.RunCommand_Command_DisplayName))]
    [LocalizedDescription(nameof(Resources.RunCommand_Command_Description))]
    [LocalizedCategory(nameof(Resources.Input_Category))]
    public InArgument<string> Command { get; set; }
    
    [LocalizedDisplayName(nameof(Resources.RunCommand_Options_DisplayName))]
    [LocalizedDescription(nameof(Resources.RunCommand_Options_Description))]
    [LocalizedCategory(nameof(Resources.Input_Category))]
    public InArgument<string> Options { get; set; }

    [LocalizedDisplayName(nameof(Resources.RunCommand_Result_DisplayName))]
    [LocalizedDescription(nameof(Resources.RunCommand_Result_Description))]
    [LocalizedCategory(nameof(Resources.Output_Category))]
    public OutArgument<string> Result { get; set; }

    /// <summary>
    /// Maximum time in milliseconds to wait for the operation to complete.
    /// </summary>
    [LocalizedCategory(nameof(Resources.Common_Category))]
    [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
    [LocalizedDescription(nameof(Resources.Timeout_Description))]
    public InArgument<int> TimeoutMS { get; set; } = 60000;
    #endregion
    
    #region Constructors

    public RunCommand()
    {
    }

    #endregion
    /// <summary>
    /// Holds the most recent command result set by ExecuteWithTimeout.
    /// </summary>
    public string res;

    #region Protected Methods

    /// <summary>
    /// Only Database and Command must be bound; Options and Result may stay unbound.
    /// </summary>
    protected override void CacheMetadata(CodeActivityMetadata metadata)
    {
        if (Database == null) metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
        if (Command == null) metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Command)));
        base.CacheMetadata(metadata);
    }
    
    protected override async Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
    {
        int timeout = TimeoutMS.Get(context);
        
        // Check for timeout
        var task = ExecuteWithTimeout(context, cancellationToken);
        // If the delay finishes first, the TimeoutException is thrown and Result is never set.
        if (await Task.WhenAny(task, Task.Delay(timeout, cancellationToken)) != task)
        {
            throw new TimeoutException(Resources.Timeout_Error);
        }
        var result = await task;
        
        // The reply is captured in the closure and written through the callback's context after
        // the asynchronous work has ended.
        return (ctx) => {
            Result.Set(ctx, result);
        };
    }
    
    private async Task<string> ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default)
    {
        var dbName = Database.Get(context);
        var command = Command.Get(context);
        var options = Options.Get(context);
        
        // As in the other activities, "MongoClient" is the delegate argument name from
        // MongoDBApplicationScope; outside that scope the lookup fails.
        var client = context.DataContext.GetProperties()["MongoClient"].GetValue(context.DataContext) as MongoClient;
        
        ReadPreference readPreference = null;
        // The command text must be a JSON document that names the command; for example, {"ping":1}
        // gets back a reply that contains an ok field.
        var jsonCommand = new JsonCommand<BsonDocument>(command);
        if (!string.IsNullOrEmpty(options))
        {
            // When Options is null or empty, readPreference stays null and the driver makes its
            // own choice.
            readPreference = JsonConvert.DeserializeObject<ReadPreference>(options);
        }
        
        var database = client.GetDatabase(dbName);
        // ToString renders the reply BsonDocument as JSON-like text, so Result is a string rather
        // than a document.
        var result = (await database.RunCommandAsync(jsonCommand, readPreference, cancellationToken)).ToString();
        this.res = result;
        return result;
    }
    #endregion
}
