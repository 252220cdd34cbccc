/*
 * Declares how child activities read typed reference values from an activity context by property
 * name, and store or fetch user state on an async activity context.
 */
using System.Activities;

namespace UiPath.Shared.Activities.Contracts
{
    public interface IBaseChildActivity
    {
        #region Public Methods

        T GetFromContext<T>(ActivityContext context, string propertyName) where T : class;


        T GetFromUserState<T>(AsyncCodeActivityContext context) where T : class;


        void SetToUserState<T>(AsyncCodeActivityContext context, T value) where T : class;

        #endregion
    }
}
