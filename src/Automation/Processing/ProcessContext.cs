namespace Automation.Processing
{
    // Types IProcessor.Process takes, not in the first commit; nothing calls a member of them.
    public class ProcessContext { }
    public class ProcessOptions { }
}
