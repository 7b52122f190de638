/*
 * COM interface for editing evaluator settings: it resets properties by index, reads descriptor
 * strings, applies an edited descriptor and opens a properties window.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface for EvaluatorEditor. This interface is a default.
    /// </summary>
    [ComImport]
    [Guid("23B61A91-0F9E-46A7-B3C5-FE5484F323B8")]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IEvaluatorEditor
    {
        void SetDefaultProperties([In] int index);

        /// <summary>
        /// Descriptor strings come back as BSTRs, keyed by an int index.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Descriptor([In] int index);

        void EditDescriptors([In] [MarshalAs(UnmanagedType.BStr)] string value);

        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ValueChoiceDescriptor([In] int choice);

        /// <summary>
        /// parentWindow is a window handle in a 32-bit int, and the bool result is the native
        /// return value.
        /// </summary>
        bool EditProperties([In] [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
    }
}
