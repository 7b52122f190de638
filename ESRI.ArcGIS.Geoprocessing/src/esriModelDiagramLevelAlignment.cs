/*
 * Level alignments where Top shares 1 with Left and Bottom shares 2 with Right, so one set of
 * values serves both axes.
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
	[Guid("d37afc41-1538-4819-9136-2655cb2a2ee5")]
	public enum esriModelDiagramLevelAlignment
	{
		esriModelDiagramLevelAlignmentCenter = 0,
		esriModelDiagramLevelAlignmentLeft = 1,
		esriModelDiagramLevelAlignmentRight = 2,
		/// <summary>
		/// Because the values are equal, Top == Left is true, and ToString on 1 may print either
		/// name.
		/// </summary>
		esriModelDiagramLevelAlignmentTop = 1,
		esriModelDiagramLevelAlignmentBottom = 2
	}
}

#pragma warning restore 1591
