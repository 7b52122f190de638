/*
 * Declares a COM interface for a view that is tested against a catalog object, handed its
 * application and catalog when it is activated, and told about deactivation, refreshes and system
 * setting changes.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    /// <summary>
    /// Slots bind by declaration order on this IUnknown-only interface, so reordering the members
    /// breaks calls into the native object.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("B1DE27AB-D892-11D1-AA81-064342000000")]
    [System.Runtime.InteropServices.ComImport()]
    public interface IGxView {
        
        /// <summary>
        /// The bool crosses as a COM VARIANT_BOOL, the default for interface methods. A failing
        /// HRESULT surfaces as a COMException rather than as a false return.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Applies([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject Selection);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Activate([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.CatalogUI.IGxApplication application, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxCatalog Catalog);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Deactivate();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Refresh();
        
        /// <summary>
        /// flag is a raw int with no enum attached, so callers pass the native numeric value
        /// directly; section crosses as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SystemSettingChanged([System.Runtime.InteropServices.InAttribute()] int flag, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string section);
    }
    
    #pragma warning restore 108, 114
}
