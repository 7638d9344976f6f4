// Stand-in for the robot's UiPath.System.Activities package (namespace UiPath.Core.Activities),
// which no registry serves here: only the members this project calls.
using System;
using System.Activities;
using System.Collections.Generic;

namespace UiPath.Core.Activities
{
    public enum LogLevel
    {
        Info
    }

    // Writes one line, its level and message, to standard output.
    public sealed class LogMessage : Activity
    {
        public InArgument<LogLevel> Level { get; set; }

        public InArgument<object> Message { get; set; }

        internal override void Execute(ActivityContext context)
        {
            Console.WriteLine(Level.Get(context) + ": " + Message.Get(context));
        }
    }

    // Runs another workflow of the project, found through the project's map that the robot hands
    // it at start, with its In arguments as inputs, and writes the outputs to its Out arguments.
    public sealed class InvokeWorkflowFile : Activity
    {
        public static Func<string, Activity> MapFilePathToActivity { get; set; }

        public string WorkflowFileName { get; set; }

        public Dictionary<string, Argument> Arguments { get; } = new Dictionary<string, Argument>();

        internal override void Execute(ActivityContext context)
        {
            var inputs = new Dictionary<string, object>();
            foreach (KeyValuePair<string, Argument> argument in Arguments)
            {
                if (!argument.Value.IsOut)
                {
                    inputs[argument.Key] = argument.Value.Evaluate(context);
                }
            }
            IDictionary<string, object> outputs = WorkflowInvoker.Invoke(MapFilePathToActivity(WorkflowFileName), inputs);
            foreach (KeyValuePair<string, Argument> argument in Arguments)
            {
                if (argument.Value.IsOut && outputs.TryGetValue(argument.Key, out object value))
                {
                    ((Location)argument.Value.Evaluate(context)).Value = value;
                }
            }
        }
    }
}
