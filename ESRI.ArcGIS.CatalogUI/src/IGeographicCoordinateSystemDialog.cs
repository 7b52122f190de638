/*
 * COM dialog, bound by GUID, that builds a geographic coordinate system and hands it back to the
 * caller.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface for GeographicCoordinateSystemDialog. This interface is a default.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("A38CB580-95CE-11D2-AD2A-00C04FA33A15")]
    [ComImport]
    public interface IGeographicCoordinateSystemDialog
    {
        /// <summary>
        /// hParent is a window handle passed as a 32-bit int, and the result comes back as an
        /// IGeographicCoordinateSystem interface pointer.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.IGeographicCoordinateSystem DoModalCreate([In] [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
    }
}
