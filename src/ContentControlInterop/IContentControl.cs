/*
 * Describes the managed view of a COM dual interface for a content control. Its owner chain,
 * range, lock flags, placeholder text, date settings and building-block settings are exposed as
 * properties, alongside actions such as Copy, Cut, Delete and Ungroup. Every member runs on the
 * native object through the runtime callable wrapper. Each settable property uses one DispId for
 * its getter and setter, so late-bound callers use property-get and property-put on that same id.
 * Declaration order fixes the vtable layout, so members must not be reordered.
 */
namespace ContentControlInterop
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("EE95AFE3-3026-4172-B078-0E79DAB5CC3D"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), ComVisible(true)]
    public interface IContentControl
    {
        [DispId(0x3e8)]
        IApplication Application { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x3e9)]
        int Creator { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9)] get; }

        /// <summary>
        /// Parent is marshaled as IDispatch and typed as object, so callers must cast it or use
        /// late binding to reach the container.
        /// </summary>
        [DispId(0x3ea)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3ea)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(1)]
        IRange Range { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(2)]
        bool LockContentControl { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [param: In] set; }

        [DispId(3)]
        bool LockContents { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] set; }

        [DispId(4)]
        IXmlMapping XMLMapping { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(5)]
        ControlKind Type { [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        void Copy();
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        void Cut();
        /// <summary>
        /// DeleteContents defaults to false. C# bakes optional defaults into each calling assembly
        /// at compile time, so changing the value here does not affect callers that are already
        /// built.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
        void Delete([In] bool DeleteContents = false);
        /// <summary>
        /// The entry collection's interface lives in the ComInteropListItems namespace, so the
        /// property type is written fully qualified.
        /// </summary>
        [DispId(9)]
        ComInteropListItems.IDropdownEntries DropdownListEntries { [DispId(9), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(10)]
        IBuildingBlock PlaceholderText { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// All three arguments are optional, so a caller can supply just a building block, a range
        /// or a text. Omitted arguments go out as null interfaces or an empty BSTR.
        /// </summary>
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        void SetPlaceholderText([In, MarshalAs(UnmanagedType.Interface)] IBuildingBlock BuildingBlock = null, [MarshalAs(UnmanagedType.Interface), In] IRange Range = null, [MarshalAs(UnmanagedType.BStr), In] string Text = "");
        [DispId(12)]
        string Title { [DispId(12), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr), In] [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] set; }

        [DispId(13)]
        string DateDisplayFormat { [MethodImpl(MethodImplOptions.InternalCall), DispId(13)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(13), MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr), In] set; }

        [DispId(15)]
        bool MultiLine { [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] set; }

        [DispId(0x10)]
        IContentControl ParentContentControl { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x11)]
        bool Temporary { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)] [param: In] set; }

        [DispId(0x12)]
        string ID { [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(0x13)]
        bool ShowingPlaceholderText { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x13)] get; }

        [DispId(20)]
        DateStorageKind DateStorageFormat { [DispId(20), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(20), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x15)]
        BuildingBlockKind BuildingBlockType { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)] set; }

        [DispId(0x16)]
        string BuildingBlockCategory { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x16)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr), In] [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x17)]
        LocaleId DateDisplayLocale { [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)] [param: In] set; }

        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall)]
        void Ungroup();
        /// <summary>
        /// DefaultTextStyle is declared as an explicit accessor pair rather than a property,
        /// because its setter takes the VARIANT by ref and a C# property setter cannot. Callers
        /// invoke get_DefaultTextStyle and set_DefaultTextStyle directly, and both share DispId
        /// 0x19.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x19), SpecialName] [return: MarshalAs(UnmanagedType.Struct)]
        object get_DefaultTextStyle();
        /// <summary>
        /// The value is passed by reference, so the caller must first hold it in an object
        /// variable, for example object style = name; set_DefaultTextStyle(ref style);
        /// </summary>
        [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_DefaultTextStyle([In, MarshalAs(UnmanagedType.Struct)] ref object prop);
        [DispId(0x1a)]
        CalendarType DateCalendarType { [DispId(0x1a), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1a)] [param: In] set; }

        [DispId(0x1b)]
        string Tag { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1b)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1b)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    }
}
