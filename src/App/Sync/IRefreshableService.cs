namespace App.Sync
{
	using System.Runtime.InteropServices;
	using System.Runtime.CompilerServices;

	/// <summary>
	/// Dispatch-only interface; PreserveSig means failures of RefreshData or RestartServers return
	/// silently instead of raising.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), ComVisible(true), Guid("0002446E-0000-0000-C000-000000000046"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface IRefreshableService
	{
		[DispId(2240)]
		int ThrottleInterval
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2240)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2240)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2241)]
		void RefreshData();

		[DispId(2242), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void RestartServers();
	}
}
