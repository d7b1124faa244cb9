/*
 * Describes a property exposed by a COM host through an imported interface whose members the
 * runtime forwards to native code. Callers read the property's kind, prompt text, current value
 * and source range, and can change its data kind, name and refresh flag or set a parameter.
 */
namespace ComInterop.Prompts
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	[ComImport, TypeLibType(4112), Guid("0002442A-0001-0000-C000-000000000046"), ComVisible(true)]
	public interface IPromptedProperty
	{
		[DispId(148)]
        IApplicationHost Application { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }

		[DispId(149)]
		CreatorCode Creator { [MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(150)]
		object Parent { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.IDispatch)] get; }

		[DispId(722)]
		DataKind DataType { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

		[DispId(108)]
        PropertyType Type { [MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(1599)]
        string PromptString { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }

		/// <summary>
		/// Value arrives as a VARIANT marshalled to object, so its runtime type depends on what the
		/// host returns.
		/// </summary>
		[DispId(6)]
		object Value { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)] get; }

		[DispId(1600)]
        IItemEntry SourceRange { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }

		[DispId(110)]
		string Name { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.BStr)] set; }

		/// <summary>
		/// SetParam pairs a PropertyType with a VARIANT value and carries no DispId, but its place
		/// in the member order still fixes its vtable slot.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetParam([In] PropertyType Type, [In, MarshalAs(UnmanagedType.Struct)] object Value);

		[DispId(1879)]
		bool RefreshOnChange { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }
	}
}
