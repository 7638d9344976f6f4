// Stand-in for the workflow runtime's statements (System.Activities.Statements), which no
// registry serves here: only the activities and members this project calls.
using System.Collections.ObjectModel;

namespace System.Activities.Statements
{
    public sealed class Sequence : Activity
    {
        public Collection<Variable> Variables { get; } = new Collection<Variable>();

        public Collection<Activity> Activities { get; } = new Collection<Activity>();

        // Its variables are visible to what it holds, after those of the enclosing scopes.
        internal override void Execute(ActivityContext context)
        {
            var scope = new ActivityContext(context, context.Root, Variables);
            foreach (Activity activity in Activities)
            {
                activity.Execute(scope);
            }
        }
    }

    public sealed class While : Activity
    {
        public Activity<bool> Condition { get; set; }

        public Activity Body { get; set; }

        internal override void Execute(ActivityContext context)
        {
            while (Condition.GetResult(context))
            {
                Body?.Execute(context);
            }
        }
    }

    public sealed class Assign<T> : Activity
    {
        public OutArgument<T> To { get; set; }

        public InArgument<T> Value { get; set; }

        internal override void Execute(ActivityContext context)
        {
            To.GetLocation(context).Value = Value.Get(context);
        }
    }
}
