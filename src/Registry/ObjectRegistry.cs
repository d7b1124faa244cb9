/*
 * Keeps one static Hashtable shared by the COM-visible partial class.
 */
using System.Collections;


using System.Windows.Forms;

namespace Registry
{
	[System.Runtime.InteropServices.ComVisible(true)]
	public partial class ObjectRegistry
	{
		/// <summary>
		/// Readonly fixes only the reference; the table's contents can still change.
		/// </summary>
		private static readonly Hashtable entries = new Hashtable();
	}
}
