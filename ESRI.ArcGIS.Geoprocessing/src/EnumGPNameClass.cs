/*
 * Wraps a native COM collection that is both an IArray of IUnknown items, indexed by int, and an
 * IEnumGPName cursor. Items are stored as plain objects through Add, Insert and Replace. Next
 * returns them cast to IGPName, so a stored object without that interface fails the cast when it
 * is read.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	[ComImport]
	[Guid("5B0071FC-8D88-49DF-8B40-50E9E190A0F6")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class EnumGPNameClass : EnumGPName, ESRI.ArcGIS.esriSystem.IArray, ESRI.ArcGIS.esriSystem.IArray2, ESRI.ArcGIS.Geodatabase.IEnumGPName
	{
		/// <summary>
		/// Read-only count that is read from the native object on each access.
		/// </summary>
		public virtual extern int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		/// <summary>
		/// The accessor of the Element indexed property, exposed as a method because C# cannot
		/// declare named indexed properties, and it returns the raw IUnknown.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object get_Element([In] int index);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add([In, MarshalAs(UnmanagedType.IUnknown)] object unk);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Insert([In] int index, [In, MarshalAs(UnmanagedType.IUnknown)] object unk);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Remove([In] int index);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveAll();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Replace([In] int index, [In, MarshalAs(UnmanagedType.IUnknown)] object unk);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPName Next();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Reset();
	}
}
