/*
 * Declares a COM interface whose one call takes a parent window handle and returns an
 * IVerticalCoordinateSystem.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("55415584-F24F-4CCB-A754-77FC3D827361")]
    [System.Runtime.InteropServices.ComImport()]
    public interface IVerticalCoordinateSystemDialog {
        
        /// <summary>
        /// This has the same shape as DoModalCreate on IProjectedCoordinateSystemDialog and differs
        /// only in the returned interface. hParent is an OLE_HANDLE carried as an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.IVerticalCoordinateSystem DoModalCreate([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
    }
    
    #pragma warning restore 108, 114
}
