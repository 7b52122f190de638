/*
 * Gives managed code the catalog application's catalog, current view, tree view, selection and
 * area of interest. It also offers commands to refresh, show a context menu, expand the selection,
 * and delete or rename it. The Can properties sit beside Delete and Rename so callers can test
 * before acting. The interface is called through its IUnknown vtable, so the order of its members,
 * and of each property's get and set, must match the native layout.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;


namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the GxApplication coclass.
    /// </summary>
    [Guid("D1BF6A01-7A1C-11D0-B77D-00805F7CED21")]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [ComImport]
    public interface IGxApplication
    {
        [DispId(1610678272)]
        ESRI.ArcGIS.Catalog.IGxCatalog Catalog { [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(1610678273)]
        IGxView View { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        /// <summary>
        /// ViewClassID is read and written as a UID interface pointer.
        /// </summary>
        [DispId(1610678274)]
        ESRI.ArcGIS.esriSystem.UID ViewClassID { [return: MarshalAs(UnmanagedType.Interface)] get; [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }
        
        [DispId(1610678276)]
        IGxTreeView TreeView { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(1610678277)]
        ESRI.ArcGIS.Catalog.IGxSelection Selection { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(1610678278)]
        ESRI.ArcGIS.Catalog.IGxObject SelectedObject { [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        /// <summary>
        /// Location has only a setter, which takes a BSTR.
        /// </summary>
        [DispId(1610678279)]
        string Location { [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }
        
        void Refresh([In] [MarshalAs(UnmanagedType.BStr)] string startingPath);
        
        /// <summary>
        /// x and y are passed as plain ints.
        /// </summary>
        void ShowContextMenu([In] int x, [In] int y);
        
        void ExpandSelection();
        
        [DispId(1610678283)]
        bool CanDeleteSelection { get; }
        
        void DeleteSelection();
        
        [DispId(1610678285)]
        bool CanRenameSelection { get; }
        
        void RenameSelection();
        
        [DispId(1610678287)]
        ESRI.ArcGIS.Geometry.IEnvelope AreaOfInterest { [return: MarshalAs(UnmanagedType.Interface)] get; [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }
    }
}
