using System.Runtime.InteropServices;

// ReSharper disable once CheckNamespace
namespace Callbacks2
{
	/// <summary>
	/// Hidden from COM type export, so only managed code can use this callback.
	/// </summary>
	[ComVisible(false)]
	public delegate void NotifyHandler();
}
