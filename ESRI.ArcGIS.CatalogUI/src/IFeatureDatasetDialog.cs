/*
 * COM dialog that creates a feature dataset in a given feature workspace and returns it.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the FeatureDatasetDialog class.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("6EDC31DD-E3AD-11D2-99C1-0000F80372B4")]
    public interface IFeatureDatasetDialog
    {
        /// <summary>
        /// The new dataset comes back as an interface pointer, and parentWindow is a window handle
        /// in a 32-bit int. A failing HRESULT throws instead of returning.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        ESRI.ArcGIS.Geodatabase.IFeatureDataset DoModalCreate([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IFeatureWorkspace pFeatWS, [In] [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
    }
}
