/*
 * Wraps a COM search engine. Constructing it activates the COM object by its CLSID, and each
 * extern member forwards to that object through the runtime. ComSourceInterfaces names
 * ISearchEngineEvents as the event source, so managed handlers attached through
 * ISearchEngineEvents_Event are wired up through the connection points exposed below.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.CatalogUI
{
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("D40F0567-7ADE-480B-B77B-87DB16CB3D78"), ComSourceInterfaces("ESRI.ArcGIS.CatalogUI.ISearchEngineEvents\0\0")]
    public class MetadataServiceEngineClass : MetadataServiceEngine, ESRI.ArcGIS.Display.IConnectionPointContainer, ISearchEngineEvents_Event, ISearchEngine, ISearchEngineProperties
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void EnumConnectionPoints([MarshalAs(UnmanagedType.Interface)] out ESRI.ArcGIS.Display.IEnumConnectionPoints ppEnum);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void FindConnectionPoint([In] ref Guid riid, [MarshalAs(UnmanagedType.Interface)] out ESRI.ArcGIS.Display.IConnectionPoint ppCP);
        /// <summary>
        /// Returns nothing itself, so any outcome must come back through the event interface or
        /// through later calls on this object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void ExecuteAsynchronous();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Stop();
        /// <summary>
        /// The owner window is passed as an int with the OLE_HANDLE alias.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Edit([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentHWnd);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IPropertySet pPropertySet);
        /// <summary>
        /// Both Load and Save take an IPropertySet supplied by the caller. Save returns nothing, so
        /// it fills the set it is given rather than creating a new one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IPropertySet pPropertySet);
    }
}
