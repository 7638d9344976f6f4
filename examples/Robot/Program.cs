// The start: stands in for the robot that runs the project. It hands the project's workflow map
// to InvokeWorkflowFile, asks the map for the workflow path given (default Main.xaml), runs the
// activity and prints each output as "name: value".
using System;
using System.Activities;
using System.Collections.Generic;
using UiPath;
using UiPath.Core.Activities;

public static class Program
{
    public static int Main(string[] args)
    {
        InvokeWorkflowFile.MapFilePathToActivity = MapFilePathToActivity_93063903935340c8aab522ec692cb083.MapFilePathToActivity;
        string path = args.Length > 0 ? args[0] : "Main.xaml";
        Activity workflow = MapFilePathToActivity_93063903935340c8aab522ec692cb083.MapFilePathToActivity(path);
        if (workflow == null)
        {
            Console.Error.WriteLine("No workflow " + path + " in this project.");
            return 1;
        }
        foreach (KeyValuePair<string, object> output in WorkflowInvoker.Invoke(workflow))
        {
            Console.WriteLine(output.Key + ": " + output.Value);
        }
        return 0;
    }
}
