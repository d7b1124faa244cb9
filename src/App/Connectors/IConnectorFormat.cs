namespace App.Connectors
{
	using System.Runtime.InteropServices;
	using System.Runtime.CompilerServices;
	using DrawingShapes;

	/// <summary>
	/// Members are bound to the host's interface by DispId, so the numbers and member order must
	/// stay as the host defines them; renaming a member is harmless, renumbering breaks the call.
	/// </summary>
	[ComImport, Guid("000209C7-0000-0000-C000-000000000046"), ComVisible(true), TypeLibType(4304)]
	public interface IConnectorFormat
	{
		[DispId(1000)]
		IApplication Application
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1000)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1001)]
		int Creator
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1001)]
			get;
		}

		[DispId(100)]
		IFlagValue BeginConnected
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(100)]
			get;
		}

		[DispId(101)]
		IShape BeginConnectedShape
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(101)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(102)]
		int BeginConnectionSite
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(102)]
			get;
		}

		[DispId(103)]
		IFlagValue EndConnected
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(103)]
			get;
		}

		[DispId(104)]
		IShape EndConnectedShape
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(104)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(105)]
		int EndConnectionSite
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(105)]
			get;
		}

		[DispId(1)]
		object Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(106)]
		IFormatType Type
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(106)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall), DispId(106)]
			[param: In]
			set;
		}

		/// <summary>
		/// The connected shape comes back through the out parameter, and ConnectionSite picks which
		/// site on that shape the connector's start attaches to.
		/// </summary>
		[DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
		void BeginConnect([MarshalAs(UnmanagedType.Interface)] out IShape ConnectedShape, [In] int ConnectionSite);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
		void BeginDisconnect();

		/// <summary>
		/// Mirrors BeginConnect for the connector's end; the out shape is filled by the host.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
		void EndConnect([MarshalAs(UnmanagedType.Interface)] out IShape ConnectedShape, [In] int ConnectionSite);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
		void EndDisconnect();
	}
}
