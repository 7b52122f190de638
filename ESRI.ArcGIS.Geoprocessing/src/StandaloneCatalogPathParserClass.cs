/*
 * Exposes a COM class that parses name strings into IName objects and supplies data elements for
 * workspaces and datasets. Every method is an extern InternalCall, so the work happens in the COM
 * object identified by the Guid. Strings are marshalled as BSTRs and interfaces as COM pointers.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

using ESRI.ArcGIS;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
#pragma warning disable 1591

namespace ESRI.ArcGIS.Geoprocessing
{
	[ComImport]
	[Guid("12d0e49a-bb69-4310-a490-091d135b1920")]
	[ClassInterface((short) 0)]
	[TypeLibType(2)]
	public class StandaloneCatalogPathParserClass : StandaloneCatalogPathParser, IParseNameString, IWorkspaceDataElements
	{
		/// <summary>
		/// CanParse and Parse take the same name string; CanParse returns a bool and Parse returns
		/// an IName.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual bool CanParse([In, MarshalAs(UnmanagedType.BStr)] string NameString);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IName Parse([In, MarshalAs(UnmanagedType.BStr)] string NameString);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IDataElement GetWorkspaceDataElement([In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pBrowseOptions);
		/// <summary>
		/// The dataset spec goes across as a raw IUnknown, while the browse options are a typed
		/// interface.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IDataElement GetDatasetDataElement([In, MarshalAs(UnmanagedType.IUnknown)] object pDatasetSpec, [In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pBrowseOptions);
	}
}

#pragma warning restore 1591
