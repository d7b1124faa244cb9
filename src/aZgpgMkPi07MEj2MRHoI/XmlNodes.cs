/*
 * Declares a COM dual interface, implemented outside .NET, for an enumerable collection of
 * IXmlNode objects. Every member is an InternalCall stub that the runtime's COM interop routes by
 * DispId. Callers get the collection from a COM object, then enumerate it, index it with a variant
 * or add nodes to it. Parent and Application hand back IDispatch references into the owning object
 * model.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Collections;

namespace aZgpgMkPi07MEj2MRHoI
{
	[
		ComImport,
		ComVisible(true)
	]
	[
		TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable),
		Guid("914934D9-5A91-11CF-8700-00AA0060263B")
	]
	public interface XmlNodes : IEnumerable
	{
		[
			DispId(2001)
		]
		object Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[
				DispId(2001)
			]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[
			DispId(2002)
		]
		int Creator
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[
				DispId(2002)
			]
			get;
		}

		/// <summary>
		/// DispId -4 is the COM enumerator slot, and the custom marshaler wraps the returned
		/// IEnumVARIANT as an IEnumerator so foreach works.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[
			DispId(-4),
			TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)
		]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		/// <summary>
		/// DispId 0 makes this the default member, and Index travels as a VARIANT, so its accepted
		/// types depend on the COM side.
		/// </summary>
		[
			DispId(0)
		]
		IXmlNode this[[In] [MarshalAs(UnmanagedType.Struct)]  object Index]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[
				DispId(0)
			]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// If Index is omitted, the short -1 default goes out as the VARIANT, and NodeType falls
		/// back to Element.
		/// </summary>
		[
			DispId(10)
		]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IXmlNode AddNode([In] [Optional] [DefaultParameterValue((short) (-1))] [MarshalAs(UnmanagedType.Struct)]  object Index, [In] XmlNodeType NodeType = XmlNodeType.Element);

		[
			DispId(11)
		]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SelectAll();

		[
			DispId(100)
		]
		object Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[
				DispId(100)
			]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[
			DispId(101)
		]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[
				DispId(101)
			]
			get;
		}

		[
			DispId(103)
		]
		IXmlNode FirstChild
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[
				DispId(103)
			]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[
			DispId(104)
		]
		IXmlNode LastChild
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[
				DispId(104)
			]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
	}
}
