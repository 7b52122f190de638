/*
 * Declares a COM workspace extension class whose members all forward, through extern InternalCall,
 * to the COM object identified by the Guid. IWorkspaceExtension covers the name, GUID and
 * dataset-name queries, and IWorkspaceExtensionControl covers Init and Shutdown.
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
	[Guid("4f3acff5-e59f-404e-99db-5db5d24115f4")]
	[TypeLibType(2)]
	[ClassInterface((short) 0)]
	public class ToolboxWorkspaceExtensionClass : ToolboxWorkspaceExtension, IWorkspaceExtension, IWorkspaceExtensionControl, IToolboxWorkspaceExtension
	{
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual string get_Name();
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual UID get_GUID();
		/// <summary>
		/// The dataset type passed in selects which private names come back in the IEnumBSTR string
		/// enumerator.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IEnumBSTR get_PrivateDatasetNames([In] esriDatasetType dtype);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IEnumBSTR get_DataDictionaryTableNames();
		/// <summary>
		/// Init takes the IWorkspaceHelper the extension is started with, while Shutdown below
		/// takes no arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual void Init([In, MarshalAs(UnmanagedType.Interface)] IWorkspaceHelper pWorkspaceHelper);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual void Shutdown();
	}
}

#pragma warning restore 1591
