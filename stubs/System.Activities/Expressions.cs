// Stand-in for the workflow runtime's expressions (System.Activities.Expressions,
// System.Activities.XamlIntegration and Microsoft.VisualBasic.Activities), which no registry
// serves here. Visual Basic text is never parsed: each expression runs as the compiled code that
// the workflow's expression root holds for it.
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Collections.Generic;
using System.Linq.Expressions;
using System.Reflection;

namespace System.Activities.Expressions
{
    public static class TextExpression
    {
        public static void SetNamespacesForImplementation(Activity target, IList<string> namespaces)
        {
            target.Namespaces = namespaces;
        }

        public static void SetReferencesForImplementation(Activity target, IList<AssemblyReference> references)
        {
            target.References = references;
        }
    }

    public class AssemblyReference
    {
        public AssemblyName AssemblyName { get; set; }
    }

    public sealed class Literal<T> : Activity<T>
    {
        private readonly T value;

        public Literal(T value)
        {
            this.value = value;
        }

        internal override T GetResult(ActivityContext context) => value;
    }

    public sealed class ArgumentReference<T> : Activity<Location<T>>
    {
        private readonly string argumentName;

        public ArgumentReference(string argumentName)
        {
            this.argumentName = argumentName;
        }

        internal override Location<T> GetResult(ActivityContext context)
        {
            return (Location<T>)context.GetLocation(context.References.Find(reference => reference.Name == argumentName));
        }
    }
}

namespace System.Activities.XamlIntegration
{
    public interface ICompiledExpressionRoot
    {
        string GetLanguage();

        bool CanExecuteExpression(string expressionText, bool isReference, IList<LocationReference> locations, out int expressionId);

        bool CanExecuteExpression(Type type, string expressionText, bool isReference, IList<LocationReference> locations, out int expressionId);

        object InvokeExpression(int expressionId, IList<LocationReference> locations, ActivityContext activityContext);

        object InvokeExpression(int expressionId, IList<Location> locations);

        IList<string> GetRequiredLocations(int expressionId);

        Expression GetExpressionTreeForExpression(int expressionId, IList<LocationReference> locationReferences);
    }

    public static class CompiledExpressionInvoker
    {
        public static void SetCompiledExpressionRootForImplementation(Activity target, ICompiledExpressionRoot compiledExpressionRoot)
        {
            target.CompiledExpressionRoot = compiledExpressionRoot;
        }
    }

    // The variables of a compiled expression, read and written by their index in the visible list.
    public abstract class CompiledDataContext
    {
        private readonly IList<LocationReference> locationReferences;
        private readonly ActivityContext activityContext;
        private readonly IList<Location> locations;

        protected CompiledDataContext(IList<LocationReference> locationReferences, ActivityContext activityContext)
        {
            this.locationReferences = locationReferences;
            this.activityContext = activityContext;
        }

        protected CompiledDataContext(IList<Location> locations)
        {
            this.locations = locations;
        }

        protected CompiledDataContext(IList<LocationReference> locationReferences)
        {
            this.locationReferences = locationReferences;
        }

        private Location LocationAt(int index)
        {
            return locations != null ? locations[index] : activityContext.GetLocation(locationReferences[index]);
        }

        protected object GetVariableValue(int index) => LocationAt(index).Value;

        protected void SetVariableValue(int index, object value)
        {
            LocationAt(index).Value = value;
        }

        protected virtual void GetValueTypeValues()
        {
        }

        protected virtual void SetValueTypeValues()
        {
        }

        protected Expression RewriteExpressionTree(Expression originalExpression) => originalExpression;

        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod, int expressionId, Activity compiledRootActivity, ActivityContext activityContext)
        {
            return new CompiledLocation<T>(getMethod, setMethod);
        }

        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod)
        {
            return new CompiledLocation<T>(getMethod, setMethod);
        }

        public static object GetDataContextActivities(Activity compiledRoot, bool forImplementation) => compiledRoot;

        /// <summary>
        /// A new empty array is returned on every call, so nothing is cached between calls as the
        /// real method does.
        /// </summary>
        public static CompiledDataContext[] GetCompiledDataContextCache(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
        {
            return new CompiledDataContext[compiledDataContextCount];
        }

        private sealed class CompiledLocation<T> : Location<T>
        {
            private readonly Func<T> getMethod;
            private readonly Action<T> setMethod;

            internal CompiledLocation(Func<T> getMethod, Action<T> setMethod)
            {
                this.getMethod = getMethod;
                this.setMethod = setMethod;
            }

            public override T Value
            {
                get => getMethod();
                set => setMethod(value);
            }
        }
    }
}

namespace Microsoft.VisualBasic.Activities
{
    public sealed class VisualBasicValue<TResult> : Activity<TResult>
    {
        private readonly string expressionText;

        public VisualBasicValue(string expressionText)
        {
            this.expressionText = expressionText;
        }

        internal override TResult GetResult(ActivityContext context)
        {
            return (TResult)context.InvokeExpression(typeof(TResult), expressionText, false);
        }
    }

    public sealed class VisualBasicReference<TResult> : Activity<Location<TResult>>
    {
        private readonly string expressionText;

        public VisualBasicReference(string expressionText)
        {
            this.expressionText = expressionText;
        }

        internal override Location<TResult> GetResult(ActivityContext context)
        {
            return (Location<TResult>)context.InvokeExpression(typeof(TResult), expressionText, true);
        }
    }
}
