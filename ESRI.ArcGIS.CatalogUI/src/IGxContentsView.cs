/*
 * COM interface to the catalog contents view whose only member, BeginRename, starts a rename and
 * takes no arguments.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the GxContentsView class.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("DA1862EA-95F8-11D2-AF67-080009EC734B")]
    public interface IGxContentsView
    {
        void BeginRename();
    }
}
