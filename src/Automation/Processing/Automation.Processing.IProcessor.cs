/*
 * Declares a COM-visible contract with one method that takes a context and options and returns a
 * bool.
 */
using System.Runtime.InteropServices;

namespace Automation.Processing
{
	[ComVisible(true)]
	public interface IProcessor
	{
		bool Process(ProcessContext context, ProcessOptions options);
	}
}
