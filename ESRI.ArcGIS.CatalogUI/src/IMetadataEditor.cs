/*
 * Declares a COM editor interface that exposes a read-only name and an Edit call, which takes a
 * property set and a parent window handle and returns a bool.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("7AD0DA09-0D4A-11D3-A626-0008C7D3AE50")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IMetadataEditor {
        
        /// <summary>
        /// Only a getter is declared, so the name cannot be set through this interface; the BSTR
        /// result arrives as a .NET string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(((int)(0x60010000)))]
        string Name {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// hWnd is an OLE_HANDLE carried as a 32-bit int, and the props set goes in as an interface
        /// pointer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Edit([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IPropertySet props, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hWnd);
    }
    
    #pragma warning restore 108, 114
}
