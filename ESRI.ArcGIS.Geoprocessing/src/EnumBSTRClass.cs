/*
 * Wraps a native COM string list that is filled by index through IBStringArray and read in order
 * through IEnumBSTR. Every string crosses as a BSTR. Reading uses a cursor that Reset moves back
 * to the start and that each Next call advances.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	[ComImport]
	[Guid("583CADF9-039F-4E85-A7C1-E234193A7151")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class EnumBSTRClass : EnumBSTR, IBStringArray, ESRI.ArcGIS.esriSystem.IEnumBSTR
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddString([In, MarshalAs(UnmanagedType.BStr)] string str);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void InsertString([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string str);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveString([In] int Index);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveAll();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ReplaceString([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string str);
		/// <summary>
		/// BStr return marshalling copies the native string into a managed string and frees the
		/// BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string Next();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Reset();
	}
}
