/*
 * Declares the managed form of a COM callback interface whose five void methods report a found
 * catalog object with its location, a location change, and three argument-free end states. It also
 * declares five delegates, one per callback, each with the same parameter list, so managed
 * handlers can be typed against each callback.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    /// <summary>
    /// Attribute 1 marks an IUnknown-based vtable rather than IDispatch, so calls bind by slot
    /// position. The five methods below must keep this order and count, or every call lands on the
    /// wrong native slot. The Guid is the interface ID the runtime uses when it queries a COM
    /// object for this interface.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("D18306A3-9D3C-11D3-A6CB-0008C7D3AE50")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface ISearchEngineEvents {
        
        /// <summary>
        /// Both arguments go in only: the object crosses as a native interface pointer and Location
        /// as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ObjectFound([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject anObject, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Location);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SearchFinished();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SearchFailed();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SearchCanceled();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SearchLocationChanged([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Location);
    }
    
    /// <summary>
    /// These delegates are hidden from COM and used by managed code only. Their order differs from
    /// the interface's method order, which is harmless because each delegate is a separate type
    /// with no vtable slot.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void ISearchEngineEvents_ObjectFoundEventHandler([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject anObject, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Location);
    
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void ISearchEngineEvents_SearchCanceledEventHandler();
    
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void ISearchEngineEvents_SearchFailedEventHandler();
    
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void ISearchEngineEvents_SearchFinishedEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void ISearchEngineEvents_SearchLocationChangedEventHandler([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Location);
}
