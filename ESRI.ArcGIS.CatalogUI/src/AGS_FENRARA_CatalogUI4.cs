/*
 * Declares a one-method COM callback interface that passes a stylesheet string as a BSTR, and a
 * managed delegate with the same parameter so a handler can be typed to match it.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("43390CCD-5906-4C57-81FD-7A2F95A7A84E")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IMetadataEvents {
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void OnStylesheetChanged([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Stylesheet);
    }
    
    /// <summary>
    /// Hidden from COM, this delegate mirrors the single string parameter of OnStylesheetChanged.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IMetadataEvents_OnStylesheetChangedEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Stylesheet);
}
