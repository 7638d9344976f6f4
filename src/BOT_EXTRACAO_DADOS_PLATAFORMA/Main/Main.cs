/*
 * Defines a workflow activity that first runs makeForm.xaml to fill four string variables and
 * then, in a nested sequence, steps a counter upward from 0 while it stays below 5, rebuilding and
 * logging a status line on each pass. The constructor registers the namespaces and assemblies that
 * the Visual Basic expression strings are resolved against. It then points Implementation at the
 * builder method and attaches a compiled-expression root, so those strings are looked up instead
 * of compiled at run time. The four variables are declared on the outer sequence, so the form's
 * outputs stay in scope for every activity inside the loop.
 */
using System.Collections.Generic;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using Microsoft.VisualBasic.Activities;
using System;
using System.Diagnostics;
using System.Net.Mail;
using System.Xml;
using UiPath.Core.Activities;
using System.Windows.Markup;
using UiPath.Form.Activities;
using System.Reflection;
using Microsoft.VisualBasic.CompilerServices;
using Namespace_3a82;



namespace BOT_EXTRACAO_DADOS_PLATAFORMA
{
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("BOT_EXTRACAO_DADOS_PLATAFORMA")]
    public partial class Main: System.Activities.Activity
    {
        /// <summary>
        /// Sets up expression resolution before Implementation is assigned, so that every Visual
        /// Basic string in the body can be resolved once the runtime builds it.
        /// </summary>
        public Main()
        {
         // These imports let the expression strings use short type names. For example, the
         // variables are declared with String and Int32 from System. An expression that names a
         // type from a namespace missing here will not resolve. Note that LogLevel is written
         // fully qualified in its expression.
         TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<System.String>(new System.String[] {
            "System.Activities",
            "System.Activities.Statements",
            "System.Activities.Expressions",
            "System.Activities.Validation",
            "System.Activities.XamlIntegration",
            "Microsoft.VisualBasic",
            "Microsoft.VisualBasic.Activities",
            "System",
            "System.Collections",
            "System.Collections.Generic",
            "System.Data",
            "System.Diagnostics",
            "System.Drawing",
            "System.IO",
            "System.Linq",
            "System.Net.Mail",
            "System.Xml",
            "System.Xml.Linq",
            "UiPath.Core",
            "UiPath.Core.Activities",
            "System.Windows.Markup",
            "GlobalVariablesNamespace",
            "GlobalConstantsNamespace",
            "System.Runtime.Serialization",
            "System.Collections.ObjectModel",
            "UiPath.Form.Activities",
            "System.Reflection",
            "Microsoft.VisualBasic.CompilerServices"}));
        
            // Namespace imports resolve only against the assemblies listed here. A new expression
            // that uses a type from another assembly needs both its namespace above and its
            // assembly in this list.
            TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Data")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Core")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.Form.Activities")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
            new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms")}}));
            // Assigns the method group as a Func<Activity>. The runtime calls it when it builds
            // this activity's body, so each call produces a new activity tree instead of reusing
            // one instance.
            this.Implementation = GetImplementation;
            // Passes this instance to Main_Expressions as the compiled-expression root. The
            // runtime matches each expression string in GetImplementation against that root.
            // Changing an expression's text therefore means the root must also hold a matching
            // compiled form, or the expression cannot be found.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Main_Expressions(this));
            // Starts each Main instance with its own empty map from objects to id strings.
            this.IdRefDictionary = new Dictionary<System.Object, System.String>();
        }

        /// <summary>
        /// Builds the workflow body: takes the four form values from makeForm.xaml, then logs the
        /// stream status of the service five times, counting from 0, and ends on "Finalizado".
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // The invoke binds each output of makeForm.xaml by name to an OutArgument that
            // references the variable of the matching name, so those keys must match the arguments
            // of the invoked file. Take servico returned as "X": the loop logs "Serviço: X |
            // Status: 0" through "Serviço: X | Status: 4". After the fifth pass _contador is 5,
            // the condition fails, and the loop exits. The stream_status value that comes from the
            // form is overwritten on the first pass, so it never reaches the log. _contador
            // belongs to the inner sequence and is set to 0 before the loop on each run.
            return (Sequence)Init(new Sequence()
            {
                DisplayName = "Main",
                Variables =
                {
                    new Variable<String>("_global_timeout_value"),
                    new Variable<String>("_global_stream_status"),
                    new Variable<String>("_global_servico"),
                    new Variable<String>("_global_form_btn")
                },
                Activities =
                {
                    (InvokeWorkflowFile)Init(new InvokeWorkflowFile()
                    {
                        WorkflowFileName = "makeForm.xaml",
                        Arguments =
                        {
                            { "servico", new OutArgument<String>(new VisualBasicReference<String>("_global_servico")) },
                            { "form_btn", new OutArgument<String>(new VisualBasicReference<String>("_global_form_btn")) },
                            { "timeout_value", new OutArgument<String>(new VisualBasicReference<String>("_global_timeout_value")) },
                            { "stream_status", new OutArgument<String>(new VisualBasicReference<String>("_global_stream_status")) }
                        }
                    }, "InvokeWorkflowFile_1"),
                    (Sequence)Init(new Sequence()
                    {
                        Variables =
                        {
                            new Variable<Int32>("_contador")
                        },
                        Activities =
                        {
                            (Assign<Int32>)Init(new Assign<Int32>()
                            {
                                To = new OutArgument<Int32>(new VisualBasicReference<Int32>("_contador")),
                                Value = 0
                            }, "Assign_1"),
                            (While)Init(new While()
                            {
                                Condition = new VisualBasicValue<Boolean>("_contador < 5"),
                                Body = (Sequence)Init(new Sequence()
                                {
                                    Activities =
                                    {
                                        (Assign<String>)Init(new Assign<String>()
                                        {
                                            To = new OutArgument<String>(new VisualBasicReference<String>("_global_stream_status")),
                                            Value = new InArgument<String>(new VisualBasicValue<String>(@"""Serviço: "" + _global_servico + "" | "" + ""Status: "" + _contador.ToString"))
                                        }, "Assign_2"),
                                        (LogMessage)Init(new LogMessage()
                                        {
                                            Message = new InArgument<Object>(new VisualBasicValue<Object>("_global_stream_status")),
                                            Level = new InArgument<LogLevel>(new VisualBasicValue<LogLevel>("UiPath.Core.Activities.LogLevel.Info"))
                                        }, "LogMessage_1"),
                                        (Assign<Int32>)Init(new Assign<Int32>()
                                        {
                                            To = new OutArgument<Int32>(new VisualBasicReference<Int32>("_contador")),
                                            Value = new InArgument<Int32>(new VisualBasicValue<Int32>("_contador + 1"))
                                        }, "Assign_3")
                                    }
                                }, "Sequence_3")
                            }, "While_1"),
                            (Assign<String>)Init(new Assign<String>()
                            {
                                To = new OutArgument<String>(new VisualBasicReference<String>("_global_stream_status")),
                                Value = "Finalizado"
                            }, "Assign_4")
                        }
                    }, "Sequence_2")
                }
            }, "Sequence_1");
        }
    }
}
