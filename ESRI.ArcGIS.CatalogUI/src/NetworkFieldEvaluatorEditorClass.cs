/*
 * Wraps a COM evaluator editor object so managed code can create it and call it through
 * IEvaluatorEditor. Creating the class activates the COM class with the Guid below, each extern
 * InternalCall member forwards to that object, and the object keeps all state.
 */
using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI {
	[ClassInterface(ClassInterfaceType.None), Guid("8F201C9F-0C2B-4200-9CAD-E111D7B3F4AF")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport()]
	public class NetworkFieldEvaluatorEditorClass : NetworkFieldEvaluatorEditor, IEvaluatorEditor {
		/// <summary>
		/// index selects which entry SetDefaultProperties and get_Descriptor act on; strings cross
		/// as BSTRs in both directions.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void SetDefaultProperties([In] int index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string get_Descriptor([In] int index);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void EditDescriptors([In, MarshalAs(UnmanagedType.BStr)] string value);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string get_ValueChoiceDescriptor([In] int choice);
		/// <summary>
		/// parentWindow is a window handle passed as an int under the OLE_HANDLE alias; the bool
		/// comes back from the COM object unchanged.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool EditProperties([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
	}
}
