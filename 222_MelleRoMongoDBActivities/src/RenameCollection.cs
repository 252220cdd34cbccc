/*
 * Renames a collection in a database, using the client supplied by the enclosing scope.
 * ExecuteAsync starts ExecuteWithTimeout and races it against a TimeoutMS delay, throwing
 * TimeoutException if the delay finishes first. Otherwise it awaits the rename so that its errors
 * surface. ExecuteWithTimeout reads the names and the optional JSON options, builds
 * RenameCollectionOptions when options are given, and calls the driver's rename on the named
 * database.
 */
using System;
using System.Activities;
using System.ComponentModel;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;
using MongoDB.Driver;
using MelleRo.MongoDB.Activities.Properties;
using Newtonsoft.Json;

namespace MelleRo.MongoDB.Activities;

[LocalizedDisplayName(nameof(Resources.RenameCollection_DisplayName))]
[LocalizedDescription(nameof(Resources.RenameCollection_Description))]
public class RenameCollection : ContinuableAsyncCodeActivity
{
    #region Properties
    /// <summary>
    /// If set, continue executing the remaining activities even if the current activity has failed. post-implemented by the framework.
    /// </summary>
    [LocalizedCategory(nameof(Resources.Common_Category))]
    [LocalizedDisplayName(nameof(Resources.ContinueOnError_DisplayName))]
    [LocalizedDescription(nameof(Resources.ContinueOnError_Description))]
    public override InArgument<bool> ContinueOnError { get; set; }
    
    [LocalizedDisplayName(nameof(Resources.RenameCollection_Database_DisplayName))]
    [LocalizedDescription(nameof(Resources.RenameCollection_Database_Description))]
    [LocalizedCategory(nameof(Resources.Input_Category))]
    public InArgument<string> Database { get; set; }
    
    [LocalizedDisplayName(nameof(Resources.RenameCollection_InitialCollectionName_DisplayName))]
    [LocalizedDescription(nameof(Resources.RenameCollection_InitialCollectionName_Description))]
    [LocalizedCategory(nameof(Resources.Input_Category))]
    public InArgument<string> InitialCollectionName { get; set; }
    
    [LocalizedDisplayName(nameof(Resources.RenameCollection_NewCollectionName_DisplayName))]
    [LocalizedDescription(nameof(Resources.RenameCollection_NewCollectionName_Description))]
    [LocalizedCategory(nameof(Resources.Input_Category))]
    public InArgument<string> NewCollectionName { get; set; }

    /// <summary>
    /// Optional JSON whose property names match RenameCollectionOptions; for example,
    /// {"DropTarget":true} replaces an existing collection that already has the new name.
    /// </summary>
    [Category("Input")]
    [DisplayName("Options")]
    [Description("Options")]
    public InArgument<string> Options { get; set; }

    /// <summary>
    /// Maximum time in milliseconds to wait for the operation to complete.
    /// </summary>
    [LocalizedCategory(nameof(Resources.Common_Category))]
    [LocalizedDisplayName(nameof(Resources.Timeout_DisplayName))]
    [LocalizedDescription(nameof(Resources.Timeout_Description))]
    public InArgument<int> TimeoutMS { get; set; } = 60000;
    #endregion
    
    #region Constructors

    public RenameCollection()
    {
    }

    #endregion


    #region Protected Methods

    /// <summary>
    /// Only the three names must be bound, and their values are not checked; Options and TimeoutMS
    /// may stay unbound.
    /// </summary>
    protected override void CacheMetadata(CodeActivityMetadata metadata)
    {
        if (Database == null) metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(Database)));
        if (InitialCollectionName == null) metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(InitialCollectionName)));
        if (NewCollectionName == null) metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(NewCollectionName)));
        base.CacheMetadata(metadata);
    }

    protected override async Task<Action<AsyncCodeActivityContext>> ExecuteAsync(AsyncCodeActivityContext context, CancellationToken cancellationToken)
    {
        // With the default of 60000 the rename has one minute; -1 waits without limit, and other
        // negative values make Task.Delay throw.
        int timeout = TimeoutMS.Get(context);
        
        // Check for timeout
        var task = ExecuteWithTimeout(context, cancellationToken);
        if (await Task.WhenAny(task, Task.Delay(timeout, cancellationToken)) != task)
        {
            throw new TimeoutException(Resources.Timeout_Error);
        }
        // Awaiting the completed task rethrows a driver error, such as one for a missing source
        // collection, instead of losing it.
        await task;
        
        // Nothing is written back, so the completion callback is empty.
        return (ctx) => { };
    }
    
    private async Task ExecuteWithTimeout(AsyncCodeActivityContext context, CancellationToken cancellationToken = default)
    {
        // "MongoClient" is the delegate argument name set by MongoDBApplicationScope; outside that
        // scope the lookup finds no descriptor and fails.
        var client = context.DataContext.GetProperties()["MongoClient"].GetValue(context.DataContext) as MongoClient;
        var dbName = Database.Get(context);
        var options = Options.Get(context);
        var collection = InitialCollectionName.Get(context);
        var newCollection = NewCollectionName.Get(context);
        
        RenameCollectionOptions renameOptions = null;
        // A null or empty Options value leaves renameOptions null, so the driver defaults apply
        // and renaming onto an existing collection name fails.
        if (!string.IsNullOrEmpty(options))
        {
            renameOptions = JsonConvert.DeserializeObject<RenameCollectionOptions>(options);
        }
        
        // The database handle comes from the client on each run, and both collection names are
        // resolved within this one database.
        var database = client.GetDatabase(dbName);
        // The asynchronous call lets ExecuteWithTimeout return its task before the rename
        // finishes, so the timeout race can observe it; the token cancels the rename.
        await database.RenameCollectionAsync(collection, newCollection, renameOptions, cancellationToken);
    }
    #endregion
}
