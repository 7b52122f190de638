/*
 * Declares a COM interface whose single Refresh call takes a catalog object, passed in as an
 * interface pointer.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("055B2B9A-F2C9-11D2-9FC1-00C04F8ED211")]
    [System.Runtime.InteropServices.ComImport()]
    public interface IMetadataHelper {
        
        /// <summary>
        /// The method returns void, so the only feedback the caller gets is an exception when the
        /// native call reports a failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Refresh([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject ipObject);
    }
    
    #pragma warning restore 108, 114
}
