/*
 * Declares a COM layer factory class whose members have no managed body. Each extern InternalCall
 * method is dispatched by the runtime to the COM object identified by the Guid, and string results
 * arrive as BSTRs. TypeLibType(2) marks the class as creatable, and ClassInterface 0 stops a class
 * interface from being generated, so callers work through ILayerFactory.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

using ESRI.ArcGIS;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Carto;
#pragma warning disable 1591

namespace ESRI.ArcGIS.Geoprocessing
{
	[ComImport]
	[Guid("96ffbdb0-6107-41e8-bae6-1b3f449f430a")]
	[TypeLibType(2)]
	[ClassInterface((short) 0)]
	public class ProcessLayerFactoryClass : ProcessLayerFactory, ILayerFactory
	{
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual string get_PublicName();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual string get_LayerCategory();
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IEnumLayer LoadLayers();
		/// <summary>
		/// get_CanCreate takes its input as a raw IUnknown, the same form Create below takes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual bool get_CanCreate([In, MarshalAs(UnmanagedType.IUnknown)] object inputObject);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IEnumLayer Create([In, MarshalAs(UnmanagedType.IUnknown)] object inputObject);
	}
}

#pragma warning restore 1591
