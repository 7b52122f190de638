/*
 * Four level orientations, numbered 0 to 3, where each is the reverse of the one two steps away: 0
 * left-to-right against 2 right-to-left, and 1 bottom-to-top against 3 top-to-bottom.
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
	[Guid("ef9b173d-c30a-43dd-b149-c8cbd7be71c0")]
	public enum esriModelDiagramLevelOrientation
	{
		esriModelDiagramLevelOrientationLeftToRight = 0,
		esriModelDiagramLevelOrientationBottomToTop = 1,
		esriModelDiagramLevelOrientationRightToLeft = 2,
		esriModelDiagramLevelOrientationTopToBottom = 3
	}
}

#pragma warning restore 1591
