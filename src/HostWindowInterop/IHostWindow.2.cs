/*
 * Declares a COM interface for a host window: its application object, creator code and parent can
 * be read, and its visibility can be read and set. Each accessor is an InternalCall routed by the
 * runtime-callable wrapper to the native object identified by the Guid.
 */
namespace HostWindowInterop
{
	/// <summary>
	/// Without an InterfaceType attribute the runtime treats this interface as dual, so declaration
	/// order fixes vtable slots; reordering or inserting members would invoke the wrong native
	/// entries.
	/// </summary>
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("B9F1A4E2-0D0A-43B7-8495-139E7ACBD840")]
	[System.Runtime.InteropServices.TypeLibType(4288)]
	[System.Runtime.InteropServices.ComVisible(true)]
	public interface IHostWindow
	{
		[System.Runtime.InteropServices.DispId(1000)]
		IApplication Application
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispId(1000)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
		}

		[System.Runtime.InteropServices.DispId(1001)]
		int Creator
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispId(1001)]
			get;
		}

		[System.Runtime.InteropServices.DispId(1002)]
		object Parent
		{
			// Marshalled as IDispatch into a plain object, so callers must cast it or bind late to
			// use the parent.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispId(1002)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
			get;
		}

		[System.Runtime.InteropServices.DispId(1003)]
		bool Visible
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispId(1003)]
			get;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispId(1003)]
			[param: System.Runtime.InteropServices.In]
			set;
		}
	}
}
