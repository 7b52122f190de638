/*
 * Input is 0 and output is 1, the same values esriGPParameterDirection uses, though the two enums
 * are separate types.
 */
using System;
using System.Runtime.InteropServices;

using ESRI.ArcGIS;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
#pragma warning disable 1591

namespace ESRI.ArcGIS.Geoprocessing
{
	[Guid("bed6b71d-443d-4b16-817d-271ae8389a20")]
	public enum esriMdDirection
	{
		esriMdDirectionInput = 0,
		esriMdDirectionOutput = 1
	}
}

#pragma warning restore 1591
