/*
 * COM interface that sets up evaluators for a network attribute from an attributes edit context,
 * then reports which entries are selected.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface for EditEvaluators. This interface is a default.
    /// </summary>
    [ComImport]
    [Guid("C6DA44EA-100A-4912-8445-67FE8B586ADA")]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IEditEvaluators
    {
        /// <summary>
        /// defaultMode is the same kind of bool flag that
        /// IAttributesEditContext.get_EditEvaluatorContext takes.
        /// </summary>
        void Initialize([In] [MarshalAs(UnmanagedType.Interface)] IAttributesEditContext context, [In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IEvaluatedNetworkAttribute attribute, [In] bool defaultMode);

        bool get_IsSelected([In] int index);

        /// <summary>
        /// Turns a position among the selected items into an item index.
        /// </summary>
        int get_SelectedIndex([In] int selPosition);
    }
}
