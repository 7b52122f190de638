/*
 * Exposes a creatable COM object to .NET that lists geoprocessing tools and tasks, runs a tool
 * through Execute, and handles jobs started with SubmitJob. Every member is an extern marked
 * InternalCall, so no managed code runs here: the runtime forwards each call to the COM object,
 * passing strings as BSTRs and objects as interface pointers. The job methods each take a JobID
 * string, the same type SubmitJob returns, so an ID from SubmitJob can be passed to GetJobStatus,
 * GetJobMessages, GetJobResult, CancelJob or GetResultWorkspace.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.GeoDatabaseDistributed;
using ESRI.ArcGIS.GISClient;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// The Guid is the CLSID: because the class is ComImport, new GPServerLPClass() asks COM to
	/// create that object, and ClassInterfaceType.None means callers reach it only through the
	/// interfaces listed, not through a generated class interface.
	/// </summary>
	[Guid("2A81CFC0-A826-474F-B837-FB9417589B76")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPServerLPClass : GPServerLP, IGPServer, IAGSServerObject, IAGSServerObject2
	{
		public virtual extern IName FullName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		public virtual extern int HttpTimeout
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IStringArray GetToolNames();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfos GetToolInfos();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfo GetToolInfo([In] [MarshalAs(UnmanagedType.BStr)] string ToolName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IStringArray GetTaskNames();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfos GetTaskInfos();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetResultMapServerName();

		/// <summary>
		/// Unlike GPServerSyncClass.Execute, this Execute takes a third IGPResultOptions argument;
		/// all three arguments are marshaled in only, and the outcome comes back as one IGPResult.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPResult Execute([In] [MarshalAs(UnmanagedType.BStr)] string ToolName, [In] [MarshalAs(UnmanagedType.Interface)] IGPValues Values, [In] [MarshalAs(UnmanagedType.Interface)] IGPResultOptions pOptions);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string SubmitJob([In] [MarshalAs(UnmanagedType.BStr)] string ToolName, [In] [MarshalAs(UnmanagedType.Interface)] IGPValues Values);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern esriJobStatus GetJobStatus([In] [MarshalAs(UnmanagedType.BStr)] string JobID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IJobMessages GetJobMessages([In] [MarshalAs(UnmanagedType.BStr)] string JobID);

		/// <summary>
		/// Besides the JobID it takes an IStringArray of parameter names and the same
		/// IGPResultOptions type that Execute takes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPResult GetJobResult([In] [MarshalAs(UnmanagedType.BStr)] string JobID, [In] [MarshalAs(UnmanagedType.Interface)] IStringArray parameterNames, [In] [MarshalAs(UnmanagedType.Interface)] IGPResultOptions pOptions);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CancelJob([In] [MarshalAs(UnmanagedType.BStr)] string JobID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern esriExecutionType GetExecutionType();

		/// <summary>
		/// The transport type is an enum passed by value together with the JobID, and the result
		/// comes back as IGDSData.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGDSData GetResultWorkspace([In] [MarshalAs(UnmanagedType.BStr)] string JobID, [In] esriGDSTransportType TransportType);
	}
}
