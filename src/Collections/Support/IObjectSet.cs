/*
 * Declares a COM-visible set contract over ICollection, adding single and bulk add and remove,
 * membership testing and an emptiness check.
 */
using System.Runtime.InteropServices;
using System.Collections;

namespace Collections.Support
{
    [ComVisible(true)]
    public interface IObjectSet : ICollection, IEnumerable
    {
        void Add(object item);
        void AddAll(IEnumerable items);
        void Clear();
        bool Contains(object item);
        bool IsEmpty { get; }
        void Remove(object item);
        void RemoveAll(IEnumerable items);
    }
}
