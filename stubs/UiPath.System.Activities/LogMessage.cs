// Stand-in for UiPath's LogMessage activity (UiPath.Core.Activities): the log is standard output.
using System;
using System.Activities;

namespace UiPath.Core.Activities
{
    public enum LogLevel
    {
        Trace,
        Info,
        Warn,
        Error,
        Fatal,
    }

    public class LogMessage : CodeActivity
    {
        public InArgument<object> Message { get; set; }

        public InArgument<LogLevel> Level { get; set; }

        protected override void Execute(CodeActivityContext context) =>
            Console.WriteLine($"{(Level == null ? LogLevel.Info : Level.Get(context))} : {Message?.Get(context)}");
    }
}
