/*
 * Wraps a creatable COM server object that lists and runs geoprocessing tools and also acts as a
 * server-side object: it is built from a property set, activated and deactivated, given a log, and
 * answers binary or string requests. All members are InternalCall externs, so each call is
 * forwarded to the COM object through the interface it belongs to. IRequestHandler and
 * IRequestHandler2 share method names, so the public methods serve one interface and the explicit
 * implementations serve the other; which COM method a call reaches depends on the interface
 * reference the caller holds.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Server;

namespace ESRI.ArcGIS.Geoprocessing
{
	[Guid("A6DA33B7-4804-4116-B54D-A72D77DD4081")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPServerSyncClass : GPServerSync, IGPServerSync, IObjectConstruct, IRequestHandler, IRequestHandler2, IObjectActivate, ILogSupport, ISupportErrorInfo, IServerObject
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IStringArray GetToolNames();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfo GetToolInfo([In] [MarshalAs(UnmanagedType.BStr)] string ToolName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfos GetToolInfos();

		/// <summary>
		/// Takes only a tool name and values, with no result options argument, unlike
		/// GPServerLPClass.Execute.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPResult Execute([In] [MarshalAs(UnmanagedType.BStr)] string ToolName, [In] [MarshalAs(UnmanagedType.Interface)] IGPValues pValues);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Construct([In] [MarshalAs(UnmanagedType.Interface)] IPropertySet props);

		/// <summary>
		/// The request array is passed by ref but marked In, so changes the COM side makes to it
		/// are not copied back; the response arrives as a separate returned array.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte[] HandleBinaryRequest([In] ref byte[] request);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string HandleStringRequest([In] [MarshalAs(UnmanagedType.BStr)] string Capabilities, [In] [MarshalAs(UnmanagedType.BStr)] string request);

		/// <summary>
		/// Reached only through an IRequestHandler2 reference; calling HandleBinaryRequest on the
		/// class type goes to the public method instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern byte[] IRequestHandler2.HandleBinaryRequest([In] ref byte[] request);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		extern string IRequestHandler2.HandleStringRequest([In] [MarshalAs(UnmanagedType.BStr)] string Capabilities, [In] [MarshalAs(UnmanagedType.BStr)] string request);

		/// <summary>
		/// Like HandleBinaryRequest, but it also takes a Capabilities string, as
		/// HandleStringRequest does.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte[] HandleBinaryRequest2([In] [MarshalAs(UnmanagedType.BStr)] string Capabilities, [In] ref byte[] request);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Activate();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deactivate();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void InitLogging([In] [MarshalAs(UnmanagedType.Interface)] ILog Log);

		/// <summary>
		/// The HRESULT is not returned: a failure code is raised as an exception, and any success
		/// code returns normally.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void InterfaceSupportsErrorInfo([In] ref Guid riid);

		public virtual extern string ConfigurationName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		public virtual extern string TypeName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
	}
}
