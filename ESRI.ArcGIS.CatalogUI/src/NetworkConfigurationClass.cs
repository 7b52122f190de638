/*
 * Wraps a COM object that implements four network configuration interfaces. Constructing it
 * activates the COM class by its CLSID, and each extern member forwards to it through the runtime.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.CatalogUI
{
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("DCB115F6-77BE-4404-8410-2BAE6C2052F3"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class NetworkConfigurationClass : NetworkConfiguration, INetworkConfiguration, INetworkAttributeConfiguration, INetworkElevationConfiguration, INetworkDirectionConfiguration
    {
        /// <summary>
        /// Returns an int position. The value returned when no name matches is decided by the COM
        /// side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern int FindTemplateAttributeByName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern int FindMatchingTemplateAttribute([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.INetworkAttribute attribute);
        /// <summary>
        /// The context and the evaluator both go in as interface pointers, and only the bool result
        /// comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool QueryEvaluator([In] int index, [In, MarshalAs(UnmanagedType.Interface)] IEditEvaluatorContext context, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.INetworkEvaluator evaluator);
    }
}
