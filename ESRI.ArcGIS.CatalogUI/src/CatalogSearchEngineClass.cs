/*
 * Wraps a native COM search engine so managed code can create it by its Guid. Each extern call
 * runs in the native object. Callers can run or stop the engine and edit its settings under a
 * parent window handle. Settings are loaded from and saved to a property set. Events reach
 * subscribers through COM connection points.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.Display;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
	/// <summary>
	/// ComSourceInterfaces lets managed code subscribe to ISearchEngineEvents with ordinary C#
	/// events, which the runtime connects to the native connection points.
	/// </summary>
	[ComImport]
	[ComSourceInterfaces(typeof(ISearchEngineEvents))]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("2D9E0A39-9BCD-4313-9452-4C5E35318E7A")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class CatalogSearchEngineClass : CatalogSearchEngine, ISearchEngine, ISearchEngineEvents_Event, ISearchEngineProperties, IConnectionPointContainer
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ExecuteAsynchronous();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Stop();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Edit([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentHWnd);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] IPropertySet pPropertySet);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] IPropertySet pPropertySet);

		/// <summary>
		/// These two members let COM clients list or look up connection points by interface id and
		/// then attach sinks directly.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void EnumConnectionPoints([MarshalAs(UnmanagedType.Interface)] out IEnumConnectionPoints ppEnum);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FindConnectionPoint([In] ref Guid riid, [MarshalAs(UnmanagedType.Interface)] out IConnectionPoint ppCP);
	}
}
