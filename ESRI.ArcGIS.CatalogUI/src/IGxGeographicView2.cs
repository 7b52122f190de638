/*
 * Gives read-only access to the geographic view's displayed layer, screen display and map, each
 * returned as a COM interface pointer.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the GxGeographicView class.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("20F44EEB-F618-11D3-A68B-0008C7D3AE8D")]
    public interface IGxGeographicView2
    {
        /// <summary>
        /// No setters are declared, so these objects can be read but not replaced through this
        /// interface.
        /// </summary>
        [DispId(1610678272)]
        ESRI.ArcGIS.Carto.ILayer DisplayedLayer { [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// MapDisplay is a Display screen display, while Map below is a Carto map object.
        /// </summary>
        [DispId(1610678273)]
        ESRI.ArcGIS.Display.IScreenDisplay MapDisplay { [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(1610678274)]
        ESRI.ArcGIS.Carto.IMap Map { [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
