/*
 * Chooses fixed (0) or conditional (1) iteration; an unset value of this type means fixed.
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
	[Guid("9f65fe76-bda1-4526-8b6d-2c2f85b8b988")]
	public enum esriMdIterationType
	{
		esriMdIterationTypeFixed = 0,
		esriMdIterationTypeConditional = 1
	}
}

#pragma warning restore 1591
