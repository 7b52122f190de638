/*
 * Declares a COM interface of two parameterless void calls, one named for advancing a wizard and
 * one for a page becoming active.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("B8EB61D1-6223-11D3-9FF0-00C04F6BC626")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface ITableDefFieldsPage {
        
        /// <summary>
        /// In this IUnknown vtable the order is WizardNext, then OnSetActive; keep that order so
        /// calls reach the right slots.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WizardNext();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void OnSetActive();
    }
    
    #pragma warning restore 108, 114
}
