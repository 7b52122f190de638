/*
 * Extends IGxTableView with two calls: one sets the catalog object that is shown, and one turns
 * raster catalog filtering on or off.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the GxTableView class.
    /// </summary>
    [Guid("82A28CF6-5F38-40D4-80A8-CFC644A2EC3A")]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [ComImport]
    public interface IGxTableView2 : IGxTableView
    {
        /// <summary>
        /// The object parameter has no [In] attribute, but as a by-value interface argument it is
        /// still passed inward.
        /// </summary>
        void SetObject([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject pObject);

        void FilterRasterCatalog(bool filter);
    }
}
