/*
 * Declares a COM-creatable wrapper for another geoprocessing tool, with the same IGPFunction
 * surface as the cache tool: licensing check, parameter renderer, validation and execution. Every
 * member is an extern InternalCall, so all behaviour lives in the native class registered under
 * this Guid. The parameter array, environment manager, cancel tracker and message collector all
 * cross the boundary as COM interface pointers.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.Display;
using ESRI.ArcGIS.Carto;
using ESRI.ArcGIS.DataSourcesFile;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.Geoprocessing;
using ESRI.ArcGIS.GeoDatabaseDistributed;
using ESRI.ArcGIS.GISClient;
using ESRI.ArcGIS.Server;
using ESRI.ArcGIS.DataSourcesRaster;
using ESRI.ArcGIS.GeoAnalyst;
using ESRI.ArcGIS.DataSourcesNetCDF;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// Instance of this class represents Geoprocessing tool. Use GP Tool namespace to get Geoprocessing tool.
	/// </summary>
	[Guid("ef165d0a-963c-4b5e-989d-d2e1a45f44a7")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class GPGenerateMapServerCacheTilingSchemeClass : GPGenerateMapServerCacheTilingScheme, IGPFunction
	{
		#region GPGenerateMapServerCacheTilingScheme Methods
		#region IGPFunction Methods

		/// <summary>
		/// Asks the native tool whether its license is available and receives a bool back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsLicensed();

		/// <summary>
		/// The renderer comes back as a VARIANT, so check for null and test the type before
		/// casting.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern object GetRenderer([In, MarshalAs(UnmanagedType.Interface)]IGPParameter pParam);

		/// <summary>
		/// Passing updateValues as true allows the validation step to rewrite values in
		/// paramvalues. Validation findings are returned as IGPMessages rather than thrown.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface )]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessages Validate([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IArray paramvalues, [In]bool updateValues, [In, MarshalAs(UnmanagedType.Interface )]IGPEnvironmentManager envMgr);

		/// <summary>
		/// No return value is produced: results and failures are recorded in message, and
		/// trackcancel lets the caller stop a long run.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Execute([In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.esriSystem.IArray paramvalues, [In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.esriSystem.ITrackCancel trackcancel, [In, MarshalAs(UnmanagedType.Interface )]IGPEnvironmentManager envMgr, [In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.Geodatabase.IGPMessages message);

		#endregion
		#endregion
	}
}
