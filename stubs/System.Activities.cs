// Stands in for System.Activities (Workflow Foundation), which no registry serves for .NET.
namespace System.Activities;

public abstract class Activity;

public abstract class CodeActivity : Activity
{
    protected internal abstract void Execute(CodeActivityContext context);
}

public class CodeActivityContext;

public static class WorkflowInvoker
{
    public static void Invoke(Activity workflow) => ((CodeActivity)workflow).Execute(new());
}
