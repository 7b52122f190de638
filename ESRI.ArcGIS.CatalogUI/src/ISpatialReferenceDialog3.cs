/*
 * Declares a COM interface whose create and edit calls take only a Z flag and a parent window
 * handle, with no XY or M flags and no read-only switches.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("7D6C0E92-CB16-48B3-9BF5-6B051045840C")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface ISpatialReferenceDialog3 {
        
        /// <summary>
        /// The suffixed names differ from DoModalCreate and DoModalEdit. A class that implements
        /// this interface together with the other spatial reference dialog interfaces therefore
        /// keeps these as distinct methods without needing explicit implementation.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.ISpatialReference DoModalCreate3([System.Runtime.InteropServices.InAttribute()] bool hasZ, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
        
        /// <summary>
        /// hasZ is the only geometry flag here. The input reference goes in only, and the caller
        /// takes the result from the return value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.ISpatialReference DoModalEdit3([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference inputSpatialReference, [System.Runtime.InteropServices.InAttribute()] bool hasZ, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
    }
    
    #pragma warning restore 108, 114
}
