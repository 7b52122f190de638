/*
 * COM interface to the documentation view with three argument-less commands: Edit, EditProperties
 * and Synchronize.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface for GxDocumentationView. This interface is a default.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("DA1862EB-95F8-11D2-AF67-080009EC734B")]
    [ComImport]
    public interface IGxDocumentationView
    {
        /// <summary>
        /// None of these methods returns a value, and a failing HRESULT is raised as an exception.
        /// </summary>
        void Edit();

        void EditProperties();

        void Synchronize();
    }
}
