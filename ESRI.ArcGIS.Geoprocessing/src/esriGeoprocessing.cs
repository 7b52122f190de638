/*
 * Declares three COM-imported classes with no managed bodies: the runtime creates the native
 * object named by each class GUID and forwards every member call to it through COM interop.
 * Strings cross as BSTRs, interfaces as COM interface pointers, and the class declares no managed
 * fields, so all state lives in the native object. Two of the classes offer data-type behaviour:
 * creating values from text, validating types and values, and cloning. The third offers a function
 * with license, validation and execution entry points.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// Summary description for GPTopologyLayerTypeClass.
	/// </summary>
	[Guid("327A7B2F-2F90-443D-98BD-56670F3F6492")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPTopologyLayerTypeClass : GPTopologyLayerType, IGPTopologyLayerType, ESRI.ArcGIS.DataSourcesFile.IGPLayerType, ESRI.ArcGIS.Geodatabase.IDEGeoDatasetType, ESRI.ArcGIS.Geodatabase.IGxFilterInfo, ESRI.ArcGIS.Geodatabase.IGPDataType, ESRI.ArcGIS.esriSystem.IClone
	{
		/// <summary>
		/// Each read of either filter array calls into the native object; nothing is cached on the
		/// managed side, so store the result locally if it is used repeatedly.
		/// </summary>
		public virtual extern ESRI.ArcGIS.esriSystem.IArray OpenGxObjectFilters {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }
		public virtual extern ESRI.ArcGIS.esriSystem.IArray SaveGxObjectFilters {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }
		/// <summary>
		/// The BSTR returned here is converted into a new managed string by the marshaller, and a
		/// null BSTR arrives as null, so callers should not assume a non-empty name.
		/// </summary>
		public virtual extern string Name {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
		public virtual extern string DisplayName {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
		/// <summary>
		/// Returned as a UID interface pointer; callers receive the runtime wrapper for the native
		/// object rather than a managed copy of the identifier.
		/// </summary>
		public virtual extern ESRI.ArcGIS.esriSystem.UID ControlCLSID {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }
		public virtual extern ESRI.ArcGIS.esriSystem.IName FullName {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }
		public virtual extern string HelpFile {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
		public virtual extern int HelpContext {[MethodImpl(MethodImplOptions.InternalCall)] get; }
		public virtual extern string MetadataFile {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
		/// <summary>
		/// The text is handed to the native type as a BSTR, and the IGPValue it builds is returned
		/// as an interface; an error HRESULT from the native side surfaces as an exception, not a
		/// null value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPValue CreateValue([In][MarshalAs(UnmanagedType.BStr)] string text);
		/// <summary>
		/// Compatibility checks come back as an IGPMessage object, so a rejected type is reported
		/// through that message rather than by throwing, unless the native call itself fails.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType Type);
		/// <summary>
		/// Both the value and the domain are passed only inward; the native object reads them and
		/// reports the outcome in the returned message.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value, [In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain Domain);
		/// <summary>
		/// Clone, Assign, IsEqual and IsIdentical form the IClone contract, all resolved by the
		/// native object, so how deep a copy or comparison goes is not visible here.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
	}

	/// <summary>
	/// Summary description for GPTypeClass.
	/// </summary>
	[Guid("69AED191-0644-4985-AF1E-F4C4374C4C70")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPTypeClass : GPType, ESRI.ArcGIS.Geodatabase.IGPDataType, ESRI.ArcGIS.esriSystem.IClone, IGPType
	{
		/// <summary>
		/// This class exposes the same data-type members as the topology layer class, apart from
		/// the two filter arrays, and implements IGPType in place of the layer and filter
		/// interfaces.
		/// </summary>
		public virtual extern string Name {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
		public virtual extern string DisplayName {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
		public virtual extern ESRI.ArcGIS.esriSystem.UID ControlCLSID {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }
		public virtual extern ESRI.ArcGIS.esriSystem.IName FullName {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }
		public virtual extern string HelpFile {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
		public virtual extern int HelpContext {[MethodImpl(MethodImplOptions.InternalCall)] get; }
		public virtual extern string MetadataFile {[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
		/// <summary>
		/// As in the class above, parsing the text into a value happens entirely in the native
		/// object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPValue CreateValue([In][MarshalAs(UnmanagedType.BStr)] string text);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType Type);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value, [In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain Domain);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
	}

	/// <summary>
	/// Summary description for GPUpdateMapServerCacheClass.
	/// </summary>
	[Guid("7F8CE87F-9BD2-40F8-8DBB-2224C51222A0")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPUpdateMapServerCacheClass : GPUpdateMapServerCache, IGPFunction
	{
		/// <summary>
		/// The license check is a separate call; nothing in this wrapper ties it to Validate or
		/// Execute, so callers decide whether to check it first.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsLicensed();
		/// <summary>
		/// The result is marshalled as a VARIANT into a managed object, so callers must inspect its
		/// runtime type, and an empty VARIANT arrives as null.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object GetRenderer([In][MarshalAs(UnmanagedType.Interface)] IGPParameter pParam);
		/// <summary>
		/// The updateValues flag is passed unchanged to the native function; messages about the
		/// parameter array are returned instead of thrown.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessages Validate([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray paramvalues, [In] bool updateValues, [In][MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager envMgr);
		/// <summary>
		/// Execute returns nothing: its outcome is reported only through the messages object the
		/// caller supplies, and cancellation is signalled through the track-cancel interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Execute([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray paramvalues, [In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ITrackCancel trackcancel, [In][MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager envMgr, [In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPMessages message);
	}
}
