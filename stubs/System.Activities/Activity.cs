// Stand-in for the workflow runtime's core (System.Activities), which no registry serves here:
// a small synchronous interpreter with only the members this project calls. No persistence,
// bookmarks, async, tracking or validation.
using System.Collections.Generic;
using System.Reflection;
using System.Activities.Expressions;
using System.Activities.XamlIntegration;

namespace System.Activities
{
    public abstract class Activity
    {
        internal ICompiledExpressionRoot CompiledExpressionRoot;
        internal IList<string> Namespaces;
        internal IList<AssemblyReference> References;

        protected Activity()
        {
            DisplayName = GetType().Name;
        }

        public string DisplayName { get; set; }

        protected internal Func<Activity> Implementation { get; set; }

        // Runs the body that Implementation builds, in the scope of the activity's own arguments.
        internal virtual void Execute(ActivityContext context)
        {
            if (Implementation != null)
            {
                // The body is built anew on every run here, unlike the real runtime, which calls
                // Implementation once while caching metadata and then reuses that tree.
                Implementation().Execute(context);
            }
        }
    }

    public abstract class Activity<TResult> : Activity
    {
        internal abstract TResult GetResult(ActivityContext context);
    }

    public abstract class Argument
    {
        internal abstract bool IsOut { get; }

        // The value of an In argument; the location of an Out argument.
        internal abstract object Evaluate(ActivityContext context);
    }

    public sealed class InArgument<T> : Argument
    {
        private readonly Activity<T> expression;

        public InArgument(Activity<T> expression)
        {
            this.expression = expression;
        }

        public static implicit operator InArgument<T>(T constValue)
        {
            return new InArgument<T>(new Literal<T>(constValue));
        }

        internal override bool IsOut => false;

        internal T Get(ActivityContext context) => expression.GetResult(context);

        internal override object Evaluate(ActivityContext context) => Get(context);
    }

    public sealed class OutArgument<T> : Argument
    {
        private readonly Activity<Location<T>> expression;

        public OutArgument(Activity<Location<T>> expression)
        {
            this.expression = expression;
        }

        internal override bool IsOut => true;

        internal Location<T> GetLocation(ActivityContext context) => expression.GetResult(context);

        internal override object Evaluate(ActivityContext context) => GetLocation(context);
    }

    public abstract class LocationReference
    {
        internal LocationReference(string name, Type type)
        {
            Name = name;
            Type = type;
        }

        public string Name { get; }

        public Type Type { get; }

        internal Location CreateLocation() => (Location)Activator.CreateInstance(typeof(Location<>).MakeGenericType(Type));
    }

    public abstract class Variable : LocationReference
    {
        internal Variable(string name, Type type) : base(name, type)
        {
        }
    }

    public sealed class Variable<T> : Variable
    {
        public Variable(string name) : base(name, typeof(T))
        {
        }
    }

    public abstract class Location
    {
        public object Value
        {
            get => ValueCore;
            set => ValueCore = value;
        }

        internal abstract object ValueCore { get; set; }
    }

    public class Location<T> : Location
    {
        private T value;

        public new virtual T Value
        {
            get => value;
            set => this.value = value;
        }

        internal override object ValueCore
        {
            get => Value;
            set => Value = (T)value;
        }
    }

    // One scope of a running workflow: the references visible in it, outermost first, their
    // locations, and the compiled expression root that the expressions in it run through.
    public sealed class ActivityContext
    {
        private readonly Dictionary<LocationReference, Location> locations;
        internal readonly List<LocationReference> References;
        internal readonly ICompiledExpressionRoot Root;

        internal ActivityContext(ActivityContext parent, ICompiledExpressionRoot root, IEnumerable<LocationReference> declared)
        {
            Root = root;
            References = parent == null ? new List<LocationReference>() : new List<LocationReference>(parent.References);
            locations = parent == null ? new Dictionary<LocationReference, Location>() : new Dictionary<LocationReference, Location>(parent.locations);
            foreach (LocationReference reference in declared)
            {
                References.Add(reference);
                locations[reference] = reference.CreateLocation();
            }
        }

        internal Location GetLocation(LocationReference reference) => locations[reference];

        internal object InvokeExpression(Type type, string expressionText, bool isReference)
        {
            // With no compiled root, or no match in it, this stub throws; the real
            // VisualBasicValue and VisualBasicReference can instead compile the expression text at
            // run time.
            if (Root == null || !Root.CanExecuteExpression(type, expressionText, isReference, References, out int expressionId))
            {
                throw new NotSupportedException("No compiled expression for " + (isReference ? "reference " : "value ") + type.Name + " [" + expressionText + "].");
            }
            return Root.InvokeExpression(expressionId, References, this);
        }
    }

    public static class WorkflowInvoker
    {
        public static IDictionary<string, object> Invoke(Activity workflow)
        {
            return Invoke(workflow, new Dictionary<string, object>());
        }

        // The workflow's public argument properties are its root locations, named after the property.
        public static IDictionary<string, object> Invoke(Activity workflow, IDictionary<string, object> inputs)
        {
            if (workflow == null)
            {
                throw new ArgumentNullException(nameof(workflow));
            }
            var arguments = new List<PropertyInfo>();
            var references = new List<LocationReference>();
            foreach (PropertyInfo property in workflow.GetType().GetProperties())
            {
                if (typeof(Argument).IsAssignableFrom(property.PropertyType))
                {
                    arguments.Add(property);
                    Type type = typeof(Variable<>).MakeGenericType(property.PropertyType.GetGenericArguments()[0]);
                    references.Add((LocationReference)Activator.CreateInstance(type, property.Name));
                }
            }
            // No validation runs first here, unlike the real WorkflowInvoker, which validates the
            // tree and throws InvalidWorkflowException on errors.
            var context = new ActivityContext(null, workflow.CompiledExpressionRoot, references);
            for (int i = 0; i < arguments.Count; i++)
            {
                // Input keys that match no In argument are silently skipped here, while the real
                // WorkflowInvoker throws an ArgumentException that lists them.
                if (arguments[i].PropertyType.GetGenericTypeDefinition() == typeof(InArgument<>) && inputs.TryGetValue(references[i].Name, out object value))
                {
                    context.GetLocation(references[i]).Value = value;
                }
            }
            workflow.Execute(context);
            var outputs = new Dictionary<string, object>();
            for (int i = 0; i < arguments.Count; i++)
            {
                if (arguments[i].PropertyType.GetGenericTypeDefinition() == typeof(OutArgument<>))
                {
                    outputs[references[i].Name] = context.GetLocation(references[i]).Value;
                }
            }
            return outputs;
        }
    }
}
