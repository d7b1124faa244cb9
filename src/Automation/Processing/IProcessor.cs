/*
 * Managed contract that processes a context with options and returns a bool.
 */
#pragma warning disable CS0108
namespace Automation.Processing
{
    using System.Runtime.InteropServices;

    [ComVisible(true)]
    public interface IProcessor
    {
        bool Process(ProcessContext context, ProcessOptions options);
    }
}
