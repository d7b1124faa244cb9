namespace Interop.ListObjects
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;
    using DO1N16k2PdZ2d2BeMYUr;

    /// <summary>
    /// Represents the collection of list objects on a worksheet.
    /// </summary>
    [Guid("00024470-0001-0000-C000-000000000046"), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable), ComVisible(true)]
    public interface IListObjectCollection : IEnumerable
    {
        /// <summary>
        /// Returns the Application object for a given object, from a Collection etc.
        /// </summary>
        [DispId(0x94)]
        IApplicationHost Application
        {
            // Attribute order here has no effect. The call binds through DispId 0x94 and the slot
            // position, and the result is marshaled as a typed IApplicationHost pointer.
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(0x94)]
            get;
        }
        
        /// <summary>
        /// Returns the Creator object for a given object, from a Collection etc.
        /// </summary>
        [DispId(0x95)]
        CreatorCode Creator
        {
            // The value is returned as a CreatorCode rather than an interface, so no pointer is
            // marshaled.
            [DispId(0x95)]
            get;
        }
        
        /// <summary>
        /// Returns the container object for the specified object or collection.
        /// </summary>
        [DispId(150)]
        object Parent
        {
            // The container comes back only as IDispatch, so callers must cast or bind late to use
            // it.
            [DispId(150)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Creates a new list object.
        /// </summary>
        /// <returns> Return type for method: ListObject
        /// </returns>
        [TypeLibFunc(0x440)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IListObject Add([In, Optional, DefaultParameterValue((DO1N16k2PdZ2d2BeMYUr.ListSourceType)1)] DO1N16k2PdZ2d2BeMYUr.ListSourceType SourceType, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Source, [In, Optional, MarshalAs(UnmanagedType.Struct)] object LinkSource, [In, Optional, DefaultParameterValue((ListHeaderState)0)] ListHeaderState XlListObjectHasHeaders, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Destination);
        
        /// <summary>
        /// This property is used to index membership of the collection
        /// </summary>
        [DispId(0), IndexerName("_Default")]
        IListObject this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
        {
            // 0x400 is TypeLibFuncFlags.FNonBrowsable, which hides the accessor from browsers but
            // leaves it callable. The index travels as a VARIANT, so it may hold a number or a
            // name.
            [return: MarshalAs(UnmanagedType.Interface)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            get;
        }
        
        /// <summary>
        /// Returns the enumeration of this collection.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))]
        IEnumerator GetEnumerator();
        
        /// <summary>
        /// This property is used to index membership of the collection
        /// </summary>
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        IListObject get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index);
        
        /// <summary>
        /// Gets the number of list objects in the list.
        /// </summary>
        [DispId(0x76)]
        int Count
        {
            // Late-bound callers use DispId 0x76, so the getter's DispId must stay equal to the
            // property's.
            [DispId(0x76)]
            get;
        }
        
        /// <summary>
        /// Creates a new list object.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        IListObject AddEx([In, Optional, DefaultParameterValue((ListSourceType)1)] ListSourceType SourceType, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Source, [In, Optional, MarshalAs(UnmanagedType.Struct)] object LinkSource, [In, Optional, DefaultParameterValue((ListHeaderState)0)] ListHeaderState XlListObjectHasHeaders, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Destination, [In, Optional, MarshalAs(UnmanagedType.Struct)] object TableStyleName);
    }
}
