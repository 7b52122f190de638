/*
 * Single, list and series shapes are numbered 0, 1 and 2, so a default value is single.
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
	[Guid("82858a36-36ca-4e4a-a3e2-e934fe5a003a")]
	public enum esriMdListType
	{
		esriMdListTypeSingle = 0,
		esriMdListTypeList = 1,
		esriMdListTypeSeries = 2
	}
}

#pragma warning restore 1591
