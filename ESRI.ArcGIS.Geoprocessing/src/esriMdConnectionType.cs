/*
 * Connection kinds for model elements: 0 means any, and the specific kinds run from 101 to 104, so
 * the values 1 to 100 are not members.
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
	[Guid("b320a645-d873-4b1d-92c1-36a40a52cd16")]
	public enum esriMdConnectionType
	{
		esriMdConnectionTypeAny = 0,
		esriMdConnectionTypeParameter = 101,
		esriMdConnectionTypeEnvironment = 102,
		esriMdConnectionTypePrecondition = 103,
		esriMdConnectionTypeFeedback = 104
	}
}

#pragma warning restore 1591
