using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Dialog that publishes a geoprocessing toolbox to a server.
    /// </summary>
    [ComImport]
    [Guid("F0912A16-B68E-4CFD-83CB-857A317B0CC8")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IAGSPublishToolboxAdminDialog
    {
        /// <summary>
        /// Displays the dialog.
        /// </summary>
        /// <param name="hParent">[in] Handle to the parent.</param>
        /// <param name="pGpToolbox">[in] An IGPToolbox interface for the toolbox to publish.</param>
        /// <param name="pSuccess">[out] TRUE if the publish operation was successful; FALSE if it failed.</param>
        void DoModalPublish([In] [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent, [In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPToolbox pGpToolbox, out bool pSuccess);
    }
}
