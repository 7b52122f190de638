/*
 * COM interface to the catalog tree that expands a given selection, starts a rename and scrolls an
 * object into view.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the GxTreeView class.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("2EF87699-EC64-11D1-AA96-00C04FA375E3")]
    public interface IGxTreeView
    {
        void ExpandSelection([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxSelection Selection);

        void BeginRename();

        void EnsureVisible([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
    }
}
