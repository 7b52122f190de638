/*
 * Classifies a parameter as required, optional or derived, with values 0 to 2; a
 * default-initialized value is required.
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
	[Guid("52a24c62-2297-45ad-a5fb-4ee998ca8317")]
	public enum esriGPParameterType
	{
		esriGPParameterTypeRequired = 0,
		esriGPParameterTypeOptional = 1,
		esriGPParameterTypeDerived = 2
	}
}

#pragma warning restore 1591
