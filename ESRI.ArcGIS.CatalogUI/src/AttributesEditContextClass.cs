/*
 * Wraps a COM coclass so managed code can create it by its Guid; its single extern method runs in
 * the native object and returns an edit evaluator context selected by mode and index.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.CatalogUI
{
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("AFBF52E1-A729-4929-BAEB-DB455448D2AF")]
	public class AttributesEditContextClass : AttributesEditContext, IAttributesEditContext
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IEditEvaluatorContext get_EditEvaluatorContext([In] bool defaultMode, [In] int index);
	}
}
