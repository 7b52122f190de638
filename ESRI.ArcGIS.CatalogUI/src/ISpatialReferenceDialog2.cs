/*
 * Declares a COM interface with the same create call as ISpatialReferenceDialog, and an edit call
 * whose single domain read-only switch is split into separate XY, M and Z switches. It has its own
 * Guid and does not inherit from ISpatialReferenceDialog, so a COM object must be queried for each
 * interface separately.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("B088F162-CDD1-11D3-A097-00C04F6BDF0E")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface ISpatialReferenceDialog2 {
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.ISpatialReference DoModalCreate([System.Runtime.InteropServices.InAttribute()] bool hasXY, [System.Runtime.InteropServices.InAttribute()] bool hasZ, [System.Runtime.InteropServices.InAttribute()] bool hasM, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
        
        /// <summary>
        /// Takes nine arguments in a fixed order: the input reference, the three has-flags, the
        /// coordinate page switch, the XY, M and Z domain switches, then the window handle. The M
        /// switch comes before Z here, while Z comes before M in the has-flags, so the two groups
        /// are easy to mix up when passing bools by position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.ISpatialReference DoModalEdit([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference inputSpatialReference, [System.Runtime.InteropServices.InAttribute()] bool hasXY, [System.Runtime.InteropServices.InAttribute()] bool hasZ, [System.Runtime.InteropServices.InAttribute()] bool hasM, [System.Runtime.InteropServices.InAttribute()] bool coordPageReadOnly, [System.Runtime.InteropServices.InAttribute()] bool xyDomainPageReadOnly, [System.Runtime.InteropServices.InAttribute()] bool mDomainPageReadOnly, [System.Runtime.InteropServices.InAttribute()] bool zDomainPageReadOnly, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
    }
    
    #pragma warning restore 108, 114
}
