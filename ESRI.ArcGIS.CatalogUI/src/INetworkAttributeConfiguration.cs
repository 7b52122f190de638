/*
 * Declares a COM interface that finds a template attribute in one of two ways, by name or by
 * matching a given network attribute, and each way returns an int. It also takes an int index, an
 * edit evaluator context and a network evaluator in QueryEvaluator, which answers with a bool.
 */
namespace ESRI.ArcGIS.CatalogUI {
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    [System.Runtime.InteropServices.GuidAttribute("2B089C6B-7A8E-4410-9594-1EF8771CCA68")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.ComImport()]
    public interface INetworkAttributeConfiguration {
        
        /// <summary>
        /// Name crosses as a BSTR. The result is a bare int, the same type that QueryEvaluator
        /// takes as its index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int FindTemplateAttributeByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int FindMatchingTemplateAttribute([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.INetworkAttribute attribute);
        
        /// <summary>
        /// The evaluator is an in argument, not a return value, so the caller supplies the object
        /// and reads the bool for the outcome.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool QueryEvaluator([System.Runtime.InteropServices.InAttribute()] int index, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.CatalogUI.IEditEvaluatorContext context, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.INetworkEvaluator evaluator);
    }
    
    #pragma warning restore 108, 114
}
