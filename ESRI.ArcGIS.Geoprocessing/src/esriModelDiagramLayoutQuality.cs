/*
 * Layout quality levels are draft 0, default 1 and proof 2; the member named Default is 1, while
 * the default of the type is draft.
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
	[Guid("ab9993db-8321-48a1-8e10-580406cd2451")]
	public enum esriModelDiagramLayoutQuality
	{
		esriModelDiagramLayoutQualityDraft = 0,
		esriModelDiagramLayoutQualityDefault = 1,
		esriModelDiagramLayoutQualityProof = 2
	}
}

#pragma warning restore 1591
