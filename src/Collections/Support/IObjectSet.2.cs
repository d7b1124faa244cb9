using System;
using System.Runtime.InteropServices;
using System.Collections;

namespace Collections.Support
{
	/// <summary>
	/// Extends ICollection, so Count and CopyTo come with it; IsEmpty is declared separately.
	/// </summary>
	[ComVisible(true)]
	public interface IObjectSet : ICollection
	{
        void Add(Object p0);
        void AddAll(IEnumerable p0);
        void Clear();
        bool Contains(Object p0);
        bool IsEmpty { get;}
        void Remove(Object p0);
        void RemoveAll(IEnumerable p0);
	}
}
