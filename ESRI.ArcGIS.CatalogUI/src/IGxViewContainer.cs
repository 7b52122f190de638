/*
 * Declares a COM lookup that returns an IGxView for a given UID, with an option to search
 * recursively.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("E7E3DA73-F904-11D3-A68C-0008C7D3AE8D")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IGxViewContainer {
        
        /// <summary>
        /// bRecursive defaults to false, and C# writes that default into each calling site, so a
        /// caller that omits it always sends false. The UID goes across as an interface pointer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ESRI.ArcGIS.CatalogUI.IGxView FindView([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.UID pUID, [System.Runtime.InteropServices.InAttribute()] bool bRecursive = false);
    }
    
    #pragma warning restore 108, 114
}
