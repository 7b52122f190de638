/*
 * Binds by GUID to a COM wizard that builds a raster catalog inside a given feature workspace and
 * is shown modally over a parent window.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the CreateRasterCatalogWizard class.
    /// </summary>
    [ComImport]
    [Guid("D0579FFE-5918-4C35-9F03-D9833F728DF1")]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface ICreateRasterCatalogWizard
    {
        /// <summary>
        /// Parent is a window handle carried as a 32-bit int under the OLE_HANDLE alias, and the
        /// workspace argument comes before it.
        /// </summary>
        void DoModal([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IFeatureWorkspace pWorkspace, [In] [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int Parent);
    }
}
