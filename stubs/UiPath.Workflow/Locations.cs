// Stand-in for the workflow runtime's locations, variables and delegates (System.Activities).
using System.Collections.Generic;

namespace System.Activities
{
    /// <summary>A named, typed slot that expressions may read or write: a variable, a delegate
    /// argument, or an argument of the activity that owns the running implementation.</summary>
    public abstract class LocationReference
    {
        public string Name { get; set; }

        public Type Type => TypeCore;

        protected abstract Type TypeCore { get; }

        /// <summary>A fresh location holding the starting value of this reference.</summary>
        internal abstract Location CreateLocation(ActivityContext context);
    }

    /// <summary>The value cell behind a location reference.</summary>
    public abstract class Location
    {
        public object Value
        {
            get => ValueCore;
            set => ValueCore = value;
        }

        public abstract Type LocationType { get; }

        protected abstract object ValueCore { get; set; }
    }

    public class Location<T> : Location
    {
        private T _value;

        public Location()
        {
        }

        internal Location(T value)
        {
            _value = value;
        }

        public new virtual T Value
        {
            get => _value;
            set => _value = value;
        }

        public override Type LocationType => typeof(T);

        protected override object ValueCore
        {
            get => Value;
            set => Value = (T)Convert(value);
        }

        private static object Convert(object value)
        {
            if (value == null || value is T)
                return value;
            var target = Nullable.GetUnderlyingType(typeof(T)) ?? typeof(T);
            return value is IConvertible && typeof(IConvertible).IsAssignableFrom(target)
                ? System.Convert.ChangeType(value, target, Globalization.CultureInfo.CurrentCulture)
                : value;
        }
    }

    /// <summary>A location whose value is read and written through the two delegates a compiled
    /// expression hands over.</summary>
    internal sealed class DelegateLocation<T> : Location<T>
    {
        private readonly Func<T> _get;
        private readonly Action<T> _set;

        internal DelegateLocation(Func<T> get, Action<T> set)
        {
            _get = get;
            _set = set;
        }

        public override T Value
        {
            get => _get();
            set
            {
                if (_set == null)
                    throw new InvalidOperationException("This expression cannot be assigned to.");
                _set(value);
            }
        }
    }

    /// <summary>An argument of the activity that owns the running implementation, as its
    /// expressions see it.</summary>
    internal sealed class RuntimeArgument : LocationReference
    {
        private readonly Type _type;

        internal RuntimeArgument(string name, Type type)
        {
            Name = name;
            _type = type;
        }

        protected override Type TypeCore => _type;

        internal override Location CreateLocation(ActivityContext context) =>
            (Location)Activator.CreateInstance(typeof(Location<>).MakeGenericType(_type));
    }

    public abstract class Variable : LocationReference
    {
        /// <summary>
        /// Kept but never read: a read-only modifier stops no write here, while the runtime does
        /// not let a read-only variable be assigned.
        /// </summary>
        public VariableModifiers Modifiers { get; set; }
    }

    public sealed class Variable<T> : Variable
    {
        public Variable()
        {
        }

        public Variable(string name)
        {
            Name = name;
        }

        public Activity<T> Default { get; set; }

        protected override Type TypeCore => typeof(T);

        internal override Location CreateLocation(ActivityContext context) =>
            new Location<T>(Default == null ? default : (T)Default.Evaluate(context));
    }

    public abstract class DelegateArgument : LocationReference
    {
    }

    public abstract class DelegateInArgument : DelegateArgument
    {
    }

    public sealed class DelegateInArgument<T> : DelegateInArgument
    {
        public DelegateInArgument()
        {
        }

        public DelegateInArgument(string name)
        {
            Name = name;
        }

        protected override Type TypeCore => typeof(T);

        internal override Location CreateLocation(ActivityContext context) => new Location<T>();
    }

    public abstract class DelegateOutArgument : DelegateArgument
    {
    }

    public sealed class DelegateOutArgument<T> : DelegateOutArgument
    {
        public DelegateOutArgument()
        {
        }

        public DelegateOutArgument(string name)
        {
            Name = name;
        }

        protected override Type TypeCore => typeof(T);

        internal override Location CreateLocation(ActivityContext context) => new Location<T>();
    }

    /// <summary>A handler with arguments that an activity runs, for example once per item.</summary>
    public abstract class ActivityDelegate
    {
        public string DisplayName { get; set; }

        public Activity Handler { get; set; }

        /// <summary>The delegate's arguments, in the order its handler's expressions list them.</summary>
        internal abstract IEnumerable<DelegateArgument> Arguments { get; }
    }

    public sealed class ActivityAction : ActivityDelegate
    {
        internal override IEnumerable<DelegateArgument> Arguments => Array.Empty<DelegateArgument>();
    }

    public sealed class ActivityAction<T> : ActivityDelegate
    {
        public DelegateInArgument<T> Argument { get; set; }

        internal override IEnumerable<DelegateArgument> Arguments => new DelegateArgument[] { Argument };
    }

    public sealed class ActivityAction<T1, T2> : ActivityDelegate
    {
        public DelegateInArgument<T1> Argument1 { get; set; }

        public DelegateInArgument<T2> Argument2 { get; set; }

        internal override IEnumerable<DelegateArgument> Arguments => new DelegateArgument[] { Argument1, Argument2 };
    }

    public sealed class ActivityFunc<T, TResult> : ActivityDelegate
    {
        public DelegateInArgument<T> Argument { get; set; }

        public DelegateOutArgument<TResult> Result { get; set; }

        internal override IEnumerable<DelegateArgument> Arguments => new DelegateArgument[] { Argument, Result };
    }
}
