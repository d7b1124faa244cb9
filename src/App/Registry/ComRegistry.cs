/*
 * Declares a COM-visible class that exposes one shared static Hashtable.
 */
using System.Collections;

namespace App.Registry
{
    [System.Runtime.InteropServices.ComVisible(true)]
    public partial class ComRegistry
    {
        /// <summary>
        /// Readonly fixes only the reference; callers can still change the table's contents.
        /// </summary>
        public static readonly Hashtable Entries;
    }
}
