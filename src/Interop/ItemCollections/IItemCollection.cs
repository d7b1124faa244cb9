namespace Interop.ItemCollections
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    /// <summary>
    /// Defines a collection of shape objects.
    /// </summary>
    [Guid("91493476-5A91-11CF-8700-00AA0060263B"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComImport, ComVisible(true)]
    public interface IItemCollection : IOfficeCollectionBase
    {
        /// <summary>
        /// Returns an enumerator that iterates through a collection.
        /// </summary>
        /// <returns> An enumerator that can be used to iterate through a collection.</returns>
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(global::System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        IEnumerator GetEnumerator();

        /// <summary>
        /// Gets an item of the collection by its index.
        /// </summary>
        [DispId(10), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object _Index([In] int Index);
        
        /// <summary>
        /// Gets the number of records in the collection
        /// </summary>
        [DispId(11)]
        int Count
        {
            // The getter repeats DispId 11 so late-bound and typed calls reach the same member. In
            // a dual ComImport interface the declaration order also fixes each vtable slot, so the
            // members here must not be reordered.
            [DispId(11)]
            get;
        }
        
        /// <summary>
        /// Gets a Application object.
        /// </summary>
        [DispId(0x7d1)]
        HostApplication Application
        {
            // The result is marshaled as a typed HostApplication pointer rather than IDispatch, so
            // callers can use it early-bound.
            [DispId(0x7d1)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Gets a Parent object.
        /// </summary>
        [DispId(0x7d2)]
        object Parent
        {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [DispId(0x7d2)]
            get;
        }
        
        /// <summary>
        /// Gets an object from a collection.
        /// </summary>
        [DispId(0)]
        ShapeObject this[[In] int Index]
        {
            // DispId 0 makes this the default member, which late-bound callers reach by indexing
            // the collection directly. Unlike _Index it returns a typed ShapeObject.
            [DispId(0)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Returns an object from a collection.
        /// </summary>
        [DispId(0x7d3)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ShapeObject FindByName([In, MarshalAs(UnmanagedType.Struct)] object Index);
    }
}
