/*
 * Exposes an indexed, named entry held by a COM object: the runtime forwards each member to the
 * native implementation, so callers can read its position, read or change its name, and remove it.
 */
namespace ComInterop.Items
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	[ComImport, TypeLibType(0x10c0), Guid("000209E6-0000-0000-C000-000000000046"), ComVisible(true)]
	public interface IIndexedEntry
	{
		/// <summary>
		/// The interface is called through its vtable, so member order fixes each call's slot;
		/// reordering or inserting members sends later calls to the wrong method.
		/// </summary>
		[DispId(0x3e8)]
		IApplication Application { [DispId(0x3e8), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }

		[DispId(0x3e9)]
		int Creator { [DispId(0x3e9), MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(0x3ea)]
		object Parent { [DispId(0x3ea), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.IDispatch)] get; }

		[DispId(1)]
		int Index { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
		/// Name crosses the boundary as a BSTR in both directions.
		/// </summary>
		[DispId(2)]
		string Name { [DispId(2), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; [DispId(2), MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.BStr)] set; }

		[DispId(0x65), MethodImpl(MethodImplOptions.InternalCall)]
		void Delete();
	}
}
