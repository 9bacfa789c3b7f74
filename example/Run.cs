#:project ../DebuggingInterfaceMain/src
// Does the robot's part: runs the workflow that args[0] maps to.
var activity = UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083.MapFilePathToActivity(args[0]);
if (activity == null)
{
    Console.WriteLine($"No workflow at {args[0]}");
    return 1;
}
System.Activities.WorkflowInvoker.Invoke(activity);
Console.WriteLine($"{args[0]} ran in {Environment.CurrentDirectory}");
return 0;
