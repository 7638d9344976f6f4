using System;
using System.Activities;
using System.Activities.Expressions;
using UiPath.Form.Activities;



namespace BOT_EXTRACAO_DADOS_PLATAFORMA
{
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("BOT_EXTRACAO_DADOS_PLATAFORMA")]
    public partial class makeForm: System.Activities.Activity
    {
        public OutArgument<String> servico { get; set; }

        public OutArgument<String> form_btn { get; set; }

        public OutArgument<String> timeout_value { get; set; }

        public OutArgument<String> stream_status { get; set; }

        /// <summary>
        /// Sets up the form workflow. It has no text expressions, so no expression root.
        /// </summary>
        public makeForm()
        {
            // Only the delegate is assigned here; the body is built when the runtime asks for it.
            this.Implementation = GetImplementation;
        }

        /// <summary>
        /// Builds the workflow body: one form whose four fields write the four out arguments.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            return new CreateForm()
            {
                FormFieldsCollection =
                {
                    { "servico", new OutArgument<String>(new ArgumentReference<String>("servico")) },
                    { "form_btn", new OutArgument<String>(new ArgumentReference<String>("form_btn")) },
                    { "timeout_value", new OutArgument<String>(new ArgumentReference<String>("timeout_value")) },
                    { "stream_status", new OutArgument<String>(new ArgumentReference<String>("stream_status")) }
                }
            };
        }
    }
}
