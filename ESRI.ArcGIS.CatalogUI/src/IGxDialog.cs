/*
 * COM catalog browse dialog that can be shown modally either to open items or to save, each time
 * over a parent window.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the GxDialogClass.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("EAB9CE29-E777-11D1-AEE7-080009EC734B")] 
    [ComConversionLoss]
    [ComImport]
    public interface IGxDialog
    {
        /// <summary>
        /// The bool result is the native return value, and the chosen items come back through the
        /// out Selection enumerator as an interface pointer.
        /// </summary>
        bool DoModalOpen([In] [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow, [MarshalAs(UnmanagedType.Interface)] out ESRI.ArcGIS.Catalog.IEnumGxObject Selection);

        bool DoModalSave([In] [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
    }
}
