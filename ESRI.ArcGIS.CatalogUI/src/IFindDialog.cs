/*
 * COM search window. It is set up with a query, shown or hidden, and can start or stop a search.
 * Its search engines are read by count and by index.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the FindDialog class.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("70E62545-D396-11D3-A6F3-0008C7D3AE50")]
    public interface IFindDialog
    {
        void Show([In] bool bShow);

        void DoSearch([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IQuery pQuery);

        void StopSearch();

        void Initialize([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IQuery pQuery);

        /// <summary>
        /// GetSearchEngine takes an int index, and this count is the bound for walking through the
        /// engines.
        /// </summary>
        int GetNumSearchEngines();

        [return: MarshalAs(UnmanagedType.Interface)]
        ISearchEngine GetSearchEngine([In] int index);
    }
}
