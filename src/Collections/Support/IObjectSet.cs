using System.Runtime.InteropServices;
using System.Collections;

namespace Collections.Support
{
    [ComVisible(true)]
    public interface IObjectSet : ICollection, IEnumerable
    {
        void Add(object p0);
        /// <summary>
        /// AddAll and RemoveAll take any IEnumerable, including another set.
        /// </summary>
        void AddAll(IEnumerable p0);
        void Clear();
        bool Contains(object p0);
        bool IsEmpty { get; }
        void Remove(object p0);
        void RemoveAll(IEnumerable p0);
    }
}
