/*
 * Gives managed code a creatable handle on a second COM evaluator editor that exposes the same
 * IEvaluatorEditor members under a different Guid. As a result, identical calls reach a different
 * COM implementation, and no logic runs on the managed side.
 */
using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI {
	[ClassInterface(ClassInterfaceType.None), Guid("8402D5EB-4003-4052-AEC0-C9D945880CD7")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport()]
	public class NetworkScriptEvaluatorEditorClass : NetworkScriptEvaluatorEditor, IEvaluatorEditor {
		/// <summary>
		/// As with the other editors, index picks the entry that SetDefaultProperties and
		/// get_Descriptor act on, and strings are marshaled as BSTRs.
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
		/// The owner window arrives as an int through the OLE_HANDLE alias; whatever bool the COM
		/// object returns is passed straight back to the caller.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool EditProperties([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
	}
}
