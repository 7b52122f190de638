/*
 * Names the two execution modes, asynchronous as 1 and synchronous as 2; no member is 0, so
 * default(esriExecutionType) matches neither.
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
	[Guid("5573938d-a9a9-4b80-b816-787202097ae2")]
	public enum esriExecutionType
	{
		esriExecutionTypeAsynchronous = 1,
		esriExecutionTypeSynchronous = 2
	}
}

#pragma warning restore 1591
