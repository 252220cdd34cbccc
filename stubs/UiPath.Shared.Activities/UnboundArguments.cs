// Part of the UiPath.Shared.Activities stand-in: as the workflow runtime does when it caches an activity's
// metadata, an argument property left null is given an empty argument, so that reading it gives the
// default value (the workflows set Options = null, and the activities read Options.Get(context)).
using System;
using System.Activities;
using System.Reflection;

namespace UiPath.Shared.Activities
{
    internal static class UnboundArguments
    {
        internal static void Fill(Activity activity)
        {
            foreach (var property in activity.GetType().GetProperties(BindingFlags.Public | BindingFlags.Instance))
                if (typeof(Argument).IsAssignableFrom(property.PropertyType) && !property.PropertyType.IsAbstract
                    && property.CanWrite && property.GetIndexParameters().Length == 0 && property.GetValue(activity) == null)
                    property.SetValue(activity, Activator.CreateInstance(property.PropertyType));
        }
    }
}
