/*
 * The grid is drawn as lines (1) or points (2); neither is 0, so default(esriModelDiagramGridType)
 * is not a named member.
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
	[Guid("d2ad1c1a-0a7f-45af-915b-f02e40f9bf50")]
	public enum esriModelDiagramGridType
	{
		esriModelDiagramGridTypeLines = 1,
		esriModelDiagramGridTypePoints = 2
	}
}

#pragma warning restore 1591
