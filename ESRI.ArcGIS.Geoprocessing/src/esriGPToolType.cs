/*
 * Numbers five tool kinds from 1 to 5, function through server; 0 is no member, so an unset value
 * matches no tool type.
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
	[Guid("5ed445ec-eabe-4c0b-9ad3-87592d896728")]
	public enum esriGPToolType
	{
		esriGPFunctionTool = 1,
		esriGPModelTool = 2,
		esriGPScriptTool = 3,
		esriGPCustomTool = 4,
		esriGPServerTool = 5
	}
}

#pragma warning restore 1591
