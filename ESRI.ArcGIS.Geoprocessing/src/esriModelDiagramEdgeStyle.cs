/*
 * Line patterns for diagram edges, numbered 0 to 4 from solid through dash-dot-dash; solid, at 0,
 * is what an uninitialized value holds.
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
	[Guid("9aea5c6f-8df5-47ba-af66-10c78c31c9bc")]
	public enum esriModelDiagramEdgeStyle
	{
		esriModelDiagramEdgeStyleSolid = 0,
		esriModelDiagramEdgeStyleDash = 1,
		esriModelDiagramEdgeStyleDot = 2,
		esriModelDiagramEdgeStyleDashDot = 3,
		esriModelDiagramEdgeStyleDashDotDash = 4
	}
}

#pragma warning restore 1591
