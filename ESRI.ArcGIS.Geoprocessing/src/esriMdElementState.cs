/*
 * Element states in order are not valid 0, ready to run 1 and has run 2, so a default value reads
 * as not valid.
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
	[Guid("9a3538a1-9f96-4289-a759-a111b2e08ffe")]
	public enum esriMdElementState
	{
		esriMdElementNotValid = 0,
		esriMdElementReadyToRun = 1,
		esriMdElementHasRun = 2
	}
}

#pragma warning restore 1591
