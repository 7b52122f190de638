/*
 * Wraps a COM dialog for network datasets. Constructing it activates the COM object by its CLSID,
 * and each extern member forwards to it through the runtime. The three create methods differ in
 * their starting input: a line feature class name, a feature dataset name, or a dataset container
 * paired with a data element. Each returns an INetworkDataset, while DoModalEdit takes an existing
 * network and returns nothing.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.CatalogUI
{
    [ComImport, Guid("1DC92901-ED5B-41BC-ACCA-B5E1B6DFC0F9"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class NetworkDatasetDialogClass : NetworkDatasetDialog, INetworkDatasetDialog
    {
        /// <summary>
        /// Each method in this class takes its owner window as an int with the OLE_HANDLE alias.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ESRI.ArcGIS.Geodatabase.INetworkDataset DoModalCreateNetwork([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IFeatureClassName lineClassName, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ESRI.ArcGIS.Geodatabase.INetworkDataset DoModalAdvancedCreateNetwork([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IFeatureDatasetName fdsName, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ESRI.ArcGIS.Geodatabase.INetworkDataset DoModalDataElementCreateNetwork([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDatasetContainer2 datasetContainer, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDENetworkDataset netDataElement, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void DoModalEdit([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.INetworkDataset network, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
    }
}
