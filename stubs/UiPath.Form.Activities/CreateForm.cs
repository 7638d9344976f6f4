// Stand-in for the robot's UiPath.Form.Activities package, which no registry serves here: the
// form is shown on the console instead of in a window.
using System;
using System.Activities;
using System.Collections.Generic;

namespace UiPath.Form.Activities
{
    public sealed class CreateForm : Activity
    {
        public Dictionary<string, Argument> FormFieldsCollection { get; } = new Dictionary<string, Argument>();

        // Prints the form's name, then asks for each field in order and writes the line typed to
        // the field's argument.
        internal override void Execute(ActivityContext context)
        {
            Console.WriteLine(DisplayName);
            foreach (KeyValuePair<string, Argument> field in FormFieldsCollection)
            {
                Console.Write(field.Key + ": ");
                ((Location)field.Value.Evaluate(context)).Value = Console.ReadLine();
            }
        }
    }
}
