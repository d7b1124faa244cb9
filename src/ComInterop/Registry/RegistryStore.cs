/*
 * Declares a class marked visible to COM that holds one static table of entries shared across the
 * process.
 */
using System.Collections;
using System.Management;
using System.Runtime.InteropServices;
using System.ServiceModel;
using System.Web.Services;
using System.Windows;
using System.Windows.Forms;

namespace ComInterop.Registry {
	[ComVisible(true)]
	public partial class RegistryStore {
		/// <summary>
		/// Readonly fixes only the reference, so entries can still be added or removed; keys and
		/// values are untyped objects.
		/// </summary>
		public static readonly Hashtable Entries;
	}
}
