/*
 * Wraps a native catalog view as a COM-imported class whose members are all extern stubs, which
 * COM interop forwards to the object registered under its Guid. It fills the same view roles as
 * the contents view but has no column or persistence members. It answers Applies for a selected
 * IGxObject, is activated against an application and a catalog and then deactivated, and receives
 * selection and catalog change notifications.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.Catalog;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{

	/// <summary>
	/// The merged attributes mean COM creation through the Guid with no generated class interface,
	/// as for the other classes.
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("B14315A8-098A-11D4-A676-0008C7DF88DB")]
	public class GxDataGraphViewClass : GxDataGraphView, IGxView, IGxSelectionEvents, IGxCatalogEvents
	{
        /// <summary>
        /// Applies converts the native boolean result to bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Applies([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject Selection);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Activate([In] [MarshalAs(UnmanagedType.Interface)] IGxApplication application, [In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxCatalog Catalog);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deactivate();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Refresh();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SystemSettingChanged([In] int flag, [In] [MarshalAs(UnmanagedType.BStr)] string section);

        /// <summary>
        /// initiator is a VARIANT passed by reference, so any value or null may be supplied and the
        /// marshaler copies back whatever the native side leaves in it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnSelectionChanged([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxSelection Selection, [In] [MarshalAs(UnmanagedType.Struct)] ref object initiator);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnRefreshAll();

        /// <summary>
        /// The @ prefix lets the C# keyword object serve as the parameter name for the affected
        /// item.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnObjectAdded([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnObjectDeleted([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnObjectChanged([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnObjectRefreshed([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
	}
}
