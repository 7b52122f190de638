/*
 * COM interface, bound by its GUID and called through its IUnknown vtable, that hands out edit
 * evaluator contexts picked by a mode flag and an index.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface for AttributesEditContext. This interface is a default.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("F54484AF-D0BF-4407-8A52-342212299D0F")]
    [ComImport]
    public interface IAttributesEditContext
    {
        /// <summary>
        /// The context comes back as a COM interface pointer, and because PreserveSig is off, a
        /// failing HRESULT is raised as an exception.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        IEditEvaluatorContext get_EditEvaluatorContext([In] bool defaultMode, [In] int index);
    }
}
