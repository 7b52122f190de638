/*
 * Declares a COM interface with a single parameterless Print call; a failing HRESULT from the
 * native object is raised as a COMException.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("A6164232-9140-41AD-B3F3-1DA263C80D56")]
    [System.Runtime.InteropServices.ComImport()]
    public interface IGxViewPrint {
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Print();
    }
    
    #pragma warning restore 108, 114
}
