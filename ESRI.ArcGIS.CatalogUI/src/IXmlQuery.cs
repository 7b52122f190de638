/*
 * Declares a COM interface with a void call to build expressions and an indexed getter that
 * returns one expression as a string.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("B1C0A748-D6C7-4477-9C84-E83DA6F60617")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IXmlQuery {
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void BuildExpressions();
        
        /// <summary>
        /// The index is a signed int and the BSTR result arrives as a .NET string. An error
        /// surfaces as an exception only when the native call returns a failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetExpression([System.Runtime.InteropServices.InAttribute()] int index);
    }
    
    #pragma warning restore 108, 114
}
