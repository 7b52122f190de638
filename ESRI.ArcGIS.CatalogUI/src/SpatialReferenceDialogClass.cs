/*
 * Declares a managed wrapper for a COM spatial reference dialog, identified by its class GUID, so
 * that creating the class creates the COM object and each call runs in that object; no method here
 * has a managed body. The methods come in create and edit pairs across three interface versions.
 * Create takes which of XY, Z and M the reference should carry, and edit also takes an existing
 * ISpatialReference and flags that make pages read-only. Every method takes the parent window as
 * an OLE_HANDLE int and returns an ISpatialReference.
 */
namespace ESRI.ArcGIS.CatalogUI
{
    using ESRI.ArcGIS.Geometry;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("16688541-54C4-11D2-AAD3-00C04FA33A15"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class SpatialReferenceDialogClass : SpatialReferenceDialog, ISpatialReferenceDialog, ISpatialReferenceDialog2, ISpatialReferenceDialog3
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ISpatialReference DoModalCreate([In] bool hasXY, [In] bool hasZ, [In] bool hasM, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ISpatialReference DoModalEdit([In, MarshalAs(UnmanagedType.Interface)] ISpatialReference inputSpatialReference, [In] bool hasXY, [In] bool hasZ, [In] bool hasM, [In] bool coordPageReadOnly, [In] bool domainPageReadOnly, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
        /// <summary>
        /// This has the same signature as the public DoModalCreate, so the ISpatialReferenceDialog2
        /// version is declared explicitly and is only reached through that interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern ISpatialReference ISpatialReferenceDialog2.DoModalCreate([In] bool hasXY, [In] bool hasZ, [In] bool hasM, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
        /// <summary>
        /// This overload of DoModalEdit replaces the single domainPageReadOnly flag with separate
        /// flags for the XY, M and Z domain pages.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ISpatialReference DoModalEdit([In, MarshalAs(UnmanagedType.Interface)] ISpatialReference inputSpatialReference, [In] bool hasXY, [In] bool hasZ, [In] bool hasM, [In] bool coordPageReadOnly, [In] bool xyDomainPageReadOnly, [In] bool mDomainPageReadOnly, [In] bool zDomainPageReadOnly, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ISpatialReference DoModalCreate3([In] bool hasZ, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ISpatialReference DoModalEdit3([In, MarshalAs(UnmanagedType.Interface)] ISpatialReference inputSpatialReference, [In] bool hasZ, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent);
    }
}
