/*
 * Wraps a native parser behind IParseNameString. CanParse answers whether a name string is
 * accepted, and Parse turns such a string into an IName. Both strings are passed as BSTRs.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	[ComImport]
	[Guid("DA5118FD-1F9F-435D-812A-687152386809")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class GDSCatalogPathParserClass : GDSCatalogPathParser, ESRI.ArcGIS.esriSystem.IParseNameString
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanParse([In, MarshalAs(UnmanagedType.BStr)] string NameString);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IName Parse([In, MarshalAs(UnmanagedType.BStr)] string NameString);
	}
}
