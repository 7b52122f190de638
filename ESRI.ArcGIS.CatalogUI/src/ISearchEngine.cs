/*
 * Declares a COM interface with two parameterless void calls, one that starts an asynchronous run
 * and one that stops it.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("D18306A2-9D3C-11D3-A6CB-0008C7D3AE50")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface ISearchEngine {
        
        /// <summary>
        /// Returns void, so no results come back from this call itself.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ExecuteAsynchronous();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Stop();
    }
    
    #pragma warning restore 108, 114
}
