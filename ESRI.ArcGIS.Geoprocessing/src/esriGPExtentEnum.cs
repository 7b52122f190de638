/*
 * Lists four extent modes with explicit values 0 to 3; 0 is esriGPExtentUnknown, so an unset
 * variable reads as unknown.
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
	[Guid("763e3d87-0bf8-4eae-8ee9-c8464e30d378")]
	public enum esriGPExtentEnum
	{
		esriGPExtentUnknown = 0,
		esriGPExtentMaxOf = 1,
		esriGPExtentMinOf = 2,
		esriGPExtentValue = 3
	}
}

#pragma warning restore 1591
