/*
 * COM dialog for defining a new raster dataset, whose raster and storage definitions, name, band
 * count and pixel type can be preset or read back around a modal DoModal call. The interface is
 * called through its IUnknown vtable, so its members, and each property's get and set, must stay
 * in the declared order.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the CreateRasterDatasetDlg class.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("40F59116-40C0-4CF1-830B-DCA136CC1C8F")]
    [ComImport]
    public interface ICreateRasterDatasetDlg
    {
        /// <summary>
        /// hParent is a window handle held in a 32-bit int.
        /// </summary>
        void DoModal([In] [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);

        [DispId(1610678273)]
        ESRI.ArcGIS.Geodatabase.IRasterDef RasterDef { [return: MarshalAs(UnmanagedType.Interface)] get; [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }

        [DispId(1610678275)]
        ESRI.ArcGIS.Geodatabase.IRasterStorageDef RasterStorageDef { [return: MarshalAs(UnmanagedType.Interface)] get; [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }

        /// <summary>
        /// Name crosses the COM boundary as a BSTR in both directions.
        /// </summary>
        [DispId(1610678277)]
        string Name { [return: MarshalAs(UnmanagedType.BStr)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(1610678279)]
        int Bands { get; [param: In] set; }

        [DispId(1610678281)]
        ESRI.ArcGIS.Geodatabase.rstPixelType PixelType { get; [param: In] set; }

        /// <summary>
        /// SupportEnterprise has only a setter, so it can be written but not read back.
        /// </summary>
        [DispId(1610678283)]
        bool SupportEnterprise { [param: In] set; }
    }
}
