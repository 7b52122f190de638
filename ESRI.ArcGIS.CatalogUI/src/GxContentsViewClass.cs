/*
 * Exposes a native COM class to .NET as a class whose every method is an extern stub. The
 * runtime's COM interop forwards each call to the native object registered under the class Guid,
 * so no logic runs in managed code. That one object receives catalog change and selection
 * notifications and manages an ordered set of column objects. It also acts as a view that is
 * activated against an application and a catalog and later deactivated, and it persists itself
 * through a stream. Callers reach these members through the listed interfaces, because no separate
 * class interface is generated.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{

	/// <summary>
	/// ComImport with the Guid makes `new` create the native object through COM activation, and
	/// FCanCreate marks it as creatable. ClassInterfaceType.None leaves the implemented interfaces
	/// as the only description of the type.
	/// </summary>
	[ComImport]
	[Guid("B1DE27AE-D892-11D1-AA81-064342000000")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GxContentsViewClass : GxContentsView, ESRI.ArcGIS.Catalog.IGxCatalogEvents, IGxContentsView, IGxContentsViewColumns, ESRI.ArcGIS.Catalog.IGxSelectionEvents, IGxView, IPersistStream
	{
		#region IGxCatalogEvents Members

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnRefreshAll();

        /// <summary>
        /// The @ prefix lets the C# keyword object serve as a parameter name; the changed item
        /// arrives as a COM interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnObjectAdded([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnObjectDeleted([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnObjectChanged([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnObjectRefreshed([MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);

		#endregion

		#region IGxContentsView Members

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginRename();

        /// <summary>
        /// index is the insertion position of the new column among the existing ones.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void InsertColumn([In] int index, [In] [MarshalAs(UnmanagedType.Interface)] IGxContentsViewColumn pColumn);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveColumn([In] [MarshalAs(UnmanagedType.Interface)] IGxContentsViewColumn pColumn);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveAllColumns();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void UpdateColumns();

		#endregion

		#region IGxContentsViewColumns Members

        /// <summary>
        /// SpecialName binds this as the getter of an indexed property keyed by a property name,
        /// which is marshaled as a BSTR, so callers can also invoke it directly as a method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGxContentsViewColumn get_ColumnByProperty([In] [MarshalAs(UnmanagedType.BStr)] string property);

		#endregion

		#region IGxSelectionEvents Members

        /// <summary>
        /// initiator is marshaled as a VARIANT passed by reference, so any boxed value or null may
        /// be supplied and the marshaler copies the native side's value back into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OnSelectionChanged([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxSelection Selection, [In] [MarshalAs(UnmanagedType.Struct)] ref object initiator);

		#endregion

		#region IGxView Members

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Applies([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject Selection);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Activate([In] [MarshalAs(UnmanagedType.Interface)] IGxApplication application, [In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxCatalog Catalog);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deactivate();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Refresh();

        /// <summary>
        /// section is marshaled as a BSTR and flag as a plain int; both go to the native object as
        /// given.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SystemSettingChanged([In] int flag, [In] [MarshalAs(UnmanagedType.BStr)] string section);

		#endregion

		#region IPersistStream Members

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetClassID(out Guid pClassID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm);

        /// <summary>
        /// fClearDirty is a COM BOOL carried as an int, where nonzero asks the object to reset its
        /// dirty state once the save completes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);

        /// <summary>
        /// _ULARGE_INTEGER is the 64-bit unsigned size structure that the native object fills in
        /// through the out parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);

		#endregion
	}
}
