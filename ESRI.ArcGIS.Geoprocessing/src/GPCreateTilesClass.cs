using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// Breaks or cuts an envelope or an array of envelopes into smaller envelopes given the settings of the tool in one of
	/// two ways: overlap definition or total number of tiles in X and number of tiles in Y.
	/// </summary>
	/// <remarks>
	/// <para><see cref="T:ESRI.ArcGIS.Geoprocessing.GPCreateTilesClass" /> - Breaks or cuts an envelope or an array of
	/// envelopes into smaller envelopes given the settings of the tool in one of two ways: overlap definition or total
	/// number of tiles in X and number of tiles in Y.</para>
	/// </remarks>
	[ComImport, Guid("B2C861D1-5957-4BF9-AF30-870B4D61A5FF"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPCreateTilesClass : GPCreateTiles, IGPCreateTiles
	{
		#region IGPCreateTiles Members

		/// <summary>
		/// Creates a series of tiles given settings in the tool.
		/// </summary>
		/// <param name="pInputs">List of envelopes where tiles will fill the space of those extents.</param>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void CreateTiles([In, MarshalAs(UnmanagedType.Interface)] IArray pInputs);

		/// <summary>
		/// Creates a series of tiles based on a specified ratio of overlap.
		/// </summary>
		/// <param name="pInputs">Extents to be cut into tiles.</param>
		/// <param name="ratio">Ratio of overlap.</param>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void CreateTilesByPercentage([In, MarshalAs(UnmanagedType.Interface)] IArray pInputs, [In] double ratio);

		/// <summary>
		/// Reset the iterator so that the next query go as if this were the first call.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Reset();

		/// <summary>
		/// Gets the next tile.
		/// </summary>
		/// <returns>The next tile.</returns>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IEnvelope GetNextTile();
		#endregion
	}
}
