/*
 * Opens a MongoDB connection for a block of child activities. ExecuteAsync builds a MongoClient
 * from ConnectionString and returns a callback that schedules Body with that client as its
 * argument. Child activities reach the client through the data context under the delegate argument
 * name "MongoClient". When Body completes or faults, Cleanup disposes the IDisposable objects held
 * in the object container and empties it.
 */
using System;
using System.Activities;
using System.Activities.Statements;
using System.ComponentModel;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using UiPath.Shared.Activities;
using UiPath.Shared.Activities.Localization;
using MongoDB.Driver;
using MelleRo.MongoDB.Activities.Properties;

namespace MelleRo.MongoDB.Activities; 

/// <summary>
/// Creates a MongoDB client from the connection string and exposes it
/// within the context of the Body Sequence.
/// Disposes of the objects held in the container after it is done.
/// </summary>
[LocalizedDisplayName(nameof(Resources.MongoDBApplicationScope_DisplayName))]
[LocalizedDescription(nameof(Resources.MongoDBApplicationScope_Description))]
public class MongoDBApplicationScope : ContinuableAsyncNativeActivity
{
    /// <summary>
    /// Cleanup empties this container after every completed or faulted run of Body.
    /// </summary>
    private readonly IObjectContainer _objectContainer;

    #region Properties

    [Browsable(false)]
    public ActivityAction<MongoClient> Body { get; set; }
    
    /// <summary>
    /// If set, continue executing the remaining activities even if the current activity has failed. post-implemented by the framework.
    /// </summary>
    [LocalizedCategory(nameof(Resources.Common_Category))]
    [LocalizedDisplayName(nameof(Resources.ContinueOnError_DisplayName))]
    [LocalizedDescription(nameof(Resources.ContinueOnError_Description))]
    public override InArgument<bool> ContinueOnError { get; set; }
    
    [LocalizedDisplayName(nameof(Resources.MongoDBApplicationScope_ConnectionString_DisplayName))]
    [LocalizedDescription(nameof(Resources.MongoDBApplicationScope_ConnectionString_Description))]
    [LocalizedCategory(nameof(Resources.Input_Category))]
    public InArgument<string> ConnectionString { get; set; }

    #endregion

    #region Constructors

    internal static string ParentContainerPropertyTag => "ScopeActivity";

    /// <summary>
    /// The argument name "MongoClient" is the key the child activities look up, so renaming it
    /// breaks them; the empty Sequence is the handler that holds the child activities.
    /// </summary>
    public MongoDBApplicationScope(IObjectContainer objectContainer)
    {
        _objectContainer = objectContainer;
        Body = new ActivityAction<MongoClient>
        {
            Argument = new DelegateInArgument<MongoClient>("MongoClient"),
            Handler = new Sequence { DisplayName = Resources.Do }
        };
    }
    
    /// <summary>
    /// The parameterless constructor gives each instance its own new container.
    /// </summary>
    public MongoDBApplicationScope() : this(new ObjectContainer())
    {
    }
    #endregion


    #region Protected Methods

    protected override void CacheMetadata(NativeActivityMetadata metadata)
    {
        // Only the binding is checked here; an empty or malformed connection string fails later,
        // when MongoClient parses it.
        if (ConnectionString == null)
        {
            metadata.AddValidationError(string.Format(Resources.ValidationValue_Error, nameof(ConnectionString)));
        }
        
        base.CacheMetadata(metadata);
    }

    protected override async Task<Action<NativeActivityContext>> ExecuteAsync(NativeActivityContext context, CancellationToken cancellationToken)
    {
        var connectionString = ConnectionString.Get(context);
        var client = new MongoClient(connectionString);
        
        // Scheduling happens in the callback because ScheduleAction is called on the context
        // handed to it. When Body is null nothing is scheduled, so neither OnCompleted nor Cleanup
        // runs.
        return (ctx) =>
            {
                if (Body != null)
                {
                    ctx.ScheduleAction(
                        Body,
                        client,
                        OnCompleted,
                        OnFaulted);
                }
            };
    }
    
    #endregion


    #region Private Methods

    private void OnFaulted(NativeActivityFaultContext faultContext, Exception propagatedException, ActivityInstance propagatedFrom)
    {
        // The remaining children are stopped before disposal, so none of them keeps using disposed
        // objects.
        faultContext.CancelChildren();
        Cleanup();
    }
    
    private void OnCompleted(NativeActivityContext context, ActivityInstance completedInstance)
    {
        Cleanup();
    }
    
    private void Cleanup()
    {
        var disposableObjects = _objectContainer.Where(o => o is IDisposable);
        foreach (var o in disposableObjects)
        {
            if (o is IDisposable disposable)
            {
                disposable.Dispose();
            }
        }

        // Clearing after disposal keeps a later run from disposing the same objects twice.
        _objectContainer.Clear();
    }
    #endregion
}
