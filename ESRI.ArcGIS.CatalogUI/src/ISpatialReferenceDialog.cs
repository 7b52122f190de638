/*
 * Declares a COM interface that returns a spatial reference in one of two ways. One call creates
 * it from flags saying which of XY, Z and M apply. The other edits an input reference with the
 * same flags, plus switches that make the coordinate page and the domain page read-only. Both
 * calls take a parent window handle last.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("16688540-54C4-11D2-AAD3-00C04FA33A15")]
    [System.Runtime.InteropServices.ComImport()]
    public interface ISpatialReferenceDialog {
        
        /// <summary>
        /// Each bool crosses as a VARIANT_BOOL. Because the three flags are separate, any
        /// combination of XY, Z and M can be requested.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.ISpatialReference DoModalCreate([System.Runtime.InteropServices.InAttribute()] bool hasXY, [System.Runtime.InteropServices.InAttribute()] bool hasZ, [System.Runtime.InteropServices.InAttribute()] bool hasM, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
        
        /// <summary>
        /// The input reference goes in only and a reference is returned, so callers read the result
        /// from the return value. A single domainPageReadOnly switch covers the domain page as a
        /// whole.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.ISpatialReference DoModalEdit([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference inputSpatialReference, [System.Runtime.InteropServices.InAttribute()] bool hasXY, [System.Runtime.InteropServices.InAttribute()] bool hasZ, [System.Runtime.InteropServices.InAttribute()] bool hasM, [System.Runtime.InteropServices.InAttribute()] bool coordPageReadOnly, [System.Runtime.InteropServices.InAttribute()] bool domainPageReadOnly, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
    }
    
    #pragma warning restore 108, 114
}
