/*
 * Declares a COM-visible, non-generic set contract extending ICollection with bulk add and remove,
 * membership tests and an emptiness check.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;

namespace Collections.Support
{
	[ComVisible(true)]
	public interface IObjectSet : ICollection
	{
        void Add(Object item);
        void AddAll(IEnumerable items);
        void Clear();
        bool Contains(Object item);
        bool IsEmpty { get;}
        void Remove(Object item);
        void RemoveAll(IEnumerable items);
	}
}
