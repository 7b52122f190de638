/*
 * Wraps a COM evaluator editor. Constructing it activates the COM object by its CLSID, and each
 * extern member forwards to it through the runtime, marshaling strings as BSTRs.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.CatalogUI
{
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("38D87FAA-D4E3-484C-BCD7-BF71ABFAE5ED"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class NetworkConstantEvaluatorEditorClass : NetworkConstantEvaluatorEditor, IEvaluatorEditor
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void SetDefaultProperties([In] int index);
        /// <summary>
        /// This is an indexed getter: index selects which descriptor is returned, as a BSTR that is
        /// copied into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Descriptor([In] int index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void EditDescriptors([In, MarshalAs(UnmanagedType.BStr)] string value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ValueChoiceDescriptor([In] int choice);
        /// <summary>
        /// The owner window is passed as an int with the OLE_HANDLE alias, and only a bool comes
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool EditProperties([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
    }
}
