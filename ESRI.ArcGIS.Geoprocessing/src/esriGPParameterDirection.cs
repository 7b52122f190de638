/*
 * Marks a geoprocessing parameter as input (0) or output (1); because input is 0, it is what an
 * unset field defaults to.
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
	[Guid("b3639b6d-1eb8-48e1-b8b9-5374103568fe")]
	public enum esriGPParameterDirection
	{
		esriGPParameterDirectionInput = 0,
		esriGPParameterDirectionOutput = 1
	}
}

#pragma warning restore 1591
