/*
 * Declares a two-method COM dual interface whose Next returns a BSTR marshaled as a managed
 * string. Its vtable slots follow declaration order.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
	using System;
	using System.Runtime.InteropServices;

	// Dual interface IGPEnumList
	[ComImport]
	[Guid("BA7BF773-77CE-48CF-8EE3-B541E66E9746")]
	[TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FOleAutomation)]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IGpEnumList
	{
	
		void Reset();
		
		
		[return: MarshalAs(UnmanagedType.BStr)]
		string Next();
		
		
	}
}
