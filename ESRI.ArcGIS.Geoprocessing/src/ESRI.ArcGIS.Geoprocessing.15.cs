#pragma warning disable 1591

namespace ESRI.ArcGIS.Geoprocessing
{
}

#pragma warning restore 1591
