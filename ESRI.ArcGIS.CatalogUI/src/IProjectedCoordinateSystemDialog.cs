/*
 * Declares a COM interface whose one call takes a parent window handle and returns an
 * IProjectedCoordinateSystem.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("A38CB581-95CE-11D2-AD2A-00C04FA33A15")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IProjectedCoordinateSystemDialog {
        
        /// <summary>
        /// hParent is an OLE_HANDLE carried as an int. The coordinate system comes back as a native
        /// interface pointer wrapped for managed use.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.IProjectedCoordinateSystem DoModalCreate([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
    }
    
    #pragma warning restore 108, 114
}
