/*
 * Constrains levels toward input (1), toward output (2), or not at all (0, the default).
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
	[Guid("b0ff92ca-44f3-4550-a62e-38856ac1120b")]
	public enum esriModelDiagramLevelConstraint
	{
		esriModelDiagramLevelConstraintNone = 0,
		esriModelDiagramLevelConstraintTowardsInput = 1,
		esriModelDiagramLevelConstraintTowardsOutput = 2
	}
}

#pragma warning restore 1591
