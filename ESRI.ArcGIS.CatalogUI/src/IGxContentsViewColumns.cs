/*
 * COM interface for managing contents view columns. Columns are inserted at an index, removed
 * singly or all at once, refreshed with UpdateColumns and looked up by property name.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the GxContentsViewColumns Class.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("26212055-EF93-11D3-A685-0008C7D3AE8D")]
    public interface IGxContentsViewColumns
    {
        /// <summary>
        /// The column is passed as an interface pointer together with its target position.
        /// </summary>
        void InsertColumn([In] int index, [In] [MarshalAs(UnmanagedType.Interface)] IGxContentsViewColumn pColumn);

        void RemoveColumn([In] [MarshalAs(UnmanagedType.Interface)] IGxContentsViewColumn pColumn);

        void RemoveAllColumns();

        void UpdateColumns();

        /// <summary>
        /// Looks up a column by a BSTR property name.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        IGxContentsViewColumn get_ColumnByProperty([In] [MarshalAs(UnmanagedType.BStr)] string property);
    }
}
