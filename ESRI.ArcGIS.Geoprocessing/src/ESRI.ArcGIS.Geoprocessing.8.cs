/*
 * Declares the managed COM interop types for a set of geoprocessing objects: a data type for SQL
 * expression strings, a geoprocessing server object, its configuration factory, a function factory
 * and a remote server connection. Each interface that carries CoClassAttribute lets C# code write
 * new on that interface and get the matching ...Class, whose GuidAttribute names the COM class the
 * runtime creates. Every class member is extern with InternalCall, so no managed body runs; the
 * runtime forwards each call to the COM object and marshals strings as BSTRs and objects as
 * interface pointers. GPServerClass and GPServerIPClass declare the same IGPServer methods, so
 * code that holds an IGPServer reference can run tools and jobs against either one.
 * ClassInterfaceType.None means COM sees each class only through the interfaces it lists.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	
	
	/// <summary>
	/// Implemented by GPSQLExpressionType to describe the type of the string throw the
	/// DataType, DataElement and Value objects. This interface extends the IGPStringType
	/// and adding the ability to constrain values by field.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(272)))]
	[System.Runtime.InteropServices.GuidAttribute("15282E39-8D5A-4153-9B6A-3F6CC1D4EEC4")]
	[System.Runtime.InteropServices.ComImport()]
	public interface IGPSQLExpressionType
	{
	}
	
	/// <summary>
	/// Concrete datatype describing a string that must conform to the SQL expression syntax.
	/// The class inherits all functionality from the GPStringType but provide a new control
	/// and implementations of ValidateValue and ValidateDataType methods.
	/// </summary>
	[System.Runtime.InteropServices.CoClassAttribute(typeof(GPSQLExpressionTypeClass))]
	[System.Runtime.InteropServices.GuidAttribute("DC2F84E9-69BC-403C-A99F-8E13E2AAC376")]
	[System.Runtime.InteropServices.ComImport()]
	public interface GPSQLExpressionType : IGPSQLExpressionType
	{
	}

	/// <summary>
	/// ArcGIS Geoprocessing Services Coclass (Interface: IGPServer)
	/// </summary>
	[System.Runtime.InteropServices.CoClassAttribute(typeof(GPServerClass))]
	[System.Runtime.InteropServices.GuidAttribute("D0EBF3BD-9F0F-494A-83CB-F7843CE6B7C8")]
	[System.Runtime.InteropServices.ComImport()]
	public interface GPServer : IGPServer
	{
	}

	/// <summary>
	/// ArcGIS Geoprocessing Services Installable Provider (Interface: IGPServerConfigurationInstaller)
	/// </summary>
	[System.Runtime.InteropServices.CoClassAttribute(typeof(GPServerConfigurationFactoryClass))]
	[System.Runtime.InteropServices.GuidAttribute("756F92AB-6FD6-4FE9-8C21-B2888C546A4D")]
	[System.Runtime.InteropServices.ComImport()]
	public interface GPServerConfigurationFactory : ESRI.ArcGIS.Server.IConfigurationFactory
	{
	}

	/// <summary>
	/// Class that implements the IGPFunctionFactory interface to make GPFunction objects 
	/// available to the geoprocessing framework.
	/// </summary>
	[System.Runtime.InteropServices.CoClassAttribute(typeof(GPServerFunctionFactoryClass))]
	[System.Runtime.InteropServices.GuidAttribute("06A2ABC4-42B7-4227-A3CE-6A8B779EC644")]
	[System.Runtime.InteropServices.ComImport()]
	public interface GPServerFunctionFactory : IGPFunctionFactory
	{
	}

	/// <summary>
	/// ArcGIS Geoprocessing Remote Service (Interface: IGPServer)
	/// </summary>
	[System.Runtime.InteropServices.CoClassAttribute(typeof(GPServerIPClass))]
	[System.Runtime.InteropServices.GuidAttribute("B0CC5C98-CB46-4227-B902-B4E5CDD73222")]
	[System.Runtime.InteropServices.ComImport()]
	public interface GPServerIP : ESRI.ArcGIS.GISClient.IAGSServerObject2
	{
	}

	/// <summary>
	/// Concrete GPSQLExpressionType coclass for passing SQL
	/// expressions within a Geoprocessing Tool.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
	[System.Runtime.InteropServices.GuidAttribute("BA73590F-5F77-47AF-AA9D-69A1489F5020")]
	[System.Runtime.InteropServices.ClassInterfaceAttribute(
		System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.ComImport()]
	public class GPSQLExpressionTypeClass : GPSQLExpressionType, IGPSQLExpressionType, IGPStringType,
		ESRI.ArcGIS.Geodatabase.IGPDataType, ESRI.ArcGIS.esriSystem.IClone
	{
		/// <summary>
		/// Name has only a getter, so assigning it from C# does not compile. Like every member of
		/// this class, its body is in the COM object the runtime creates when the class is
		/// constructed with new.
		/// </summary>
		public virtual extern string Name
		{
			// The BStr return attribute tells the marshaller to turn the BSTR returned by the COM
			// getter into a managed string.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		public virtual extern string DisplayName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// ControlCLSID returns a UID object rather than a System.Guid, and it is marshalled as an
		/// interface pointer, so the caller gets a runtime callable wrapper around that COM object.
		/// </summary>
		public virtual extern ESRI.ArcGIS.esriSystem.UID ControlCLSID
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		public virtual extern ESRI.ArcGIS.esriSystem.IName FullName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		public virtual extern string HelpFile
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// HelpContext is a plain int and needs no MarshalAs attribute, because an int has the same
		/// layout on both sides of the call.
		/// </summary>
		public virtual extern int HelpContext
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		public virtual extern string MetadataFile
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// CreateValue turns text into an IGPValue, which is the type ValidateValue below accepts,
		/// so a caller can build a value from input and then check it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPValue CreateValue(
			[In, MarshalAs(UnmanagedType.BStr)] string text);

		/// <summary>
		/// ValidateDataType takes another IGPDataType and returns its outcome as an IGPMessage
		/// rather than a bool, so callers read the message to learn the result.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType Type);

		/// <summary>
		/// Both arguments are marked In and go into the call only; Domain is a separate IGPDomain
		/// argument, so the same value can be checked against different domains.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value,
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain Domain);

		/// <summary>
		/// Clone, Assign, IsEqual and IsIdentical make up IClone. Clone returns its result typed as
		/// IClone, so callers cast it back to the interface they need.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		/// <summary>
		/// src is typed as IClone, so any cloneable COM object can be passed in, and the COM object
		/// decides which ones it accepts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

		/// <summary>
		/// The bool result uses the interop default for COM methods, a VARIANT_BOOL, because no
		/// MarshalAs attribute is given.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
	}
	
	/// <summary>
	/// ArcGIS Geoprocessing Services class.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
	[System.Runtime.InteropServices.GuidAttribute("E3D37962-5BDF-424A-8B2D-DD31C540CE26")]
	[System.Runtime.InteropServices.ClassInterfaceAttribute(
		System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.ComImport()]
	public class GPServerClass : GPServer, IGPServer, ESRI.ArcGIS.esriSystem.IObjectConstruct,
		ESRI.ArcGIS.esriSystem.IRequestHandler, ESRI.ArcGIS.esriSystem.IRequestHandler2,
		ESRI.ArcGIS.esriSystem.IObjectActivate, ESRI.ArcGIS.esriSystem.ILogSupport,
		ESRI.ArcGIS.esriSystem.ISupportErrorInfo, ESRI.ArcGIS.Server.IServerObject,
		ESRI.ArcGIS.Server.IServerObjectExtensionManager
	{
		/// <summary>
		/// GetToolNames returns bare names in an IStringArray, while GetToolInfos returns
		/// IGPToolInfos. GetToolInfo returns a single IGPToolInfo for the name it is given.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IStringArray GetToolNames();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfos GetToolInfos();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfo GetToolInfo([In, MarshalAs(UnmanagedType.BStr)] string ToolName);

		/// <summary>
		/// The task members mirror the tool members above and reuse the same IGPToolInfos type for
		/// their details.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IStringArray GetTaskNames();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfos GetTaskInfos();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetResultMapServerName();

		/// <summary>
		/// Execute takes a tool name, its values and result options, and it returns an IGPResult
		/// from that same call. SubmitJob below takes the same first two arguments but no options
		/// and returns only a string; result options are passed later, to GetJobResult.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPResult Execute(
			[In, MarshalAs(UnmanagedType.BStr)] string ToolName,
			[In, MarshalAs(UnmanagedType.Interface)] IGPValues Values,
			[In, MarshalAs(UnmanagedType.Interface)] IGPResultOptions pOptions);

		/// <summary>
		/// A failing HRESULT from the COM side is raised as an exception by the interop layer. A
		/// caller therefore gets either a string back or an exception from this call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string SubmitJob(
			[In, MarshalAs(UnmanagedType.BStr)] string ToolName,
			[In, MarshalAs(UnmanagedType.Interface)] IGPValues Values);

		/// <summary>
		/// GetJobStatus, GetJobMessages, GetJobResult, CancelJob and GetResultWorkspace each take a
		/// string JobID, the same type SubmitJob returns. A caller submits once and then polls,
		/// reads, cancels or fetches by that string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.esriSystem.esriJobStatus GetJobStatus(
			[In, MarshalAs(UnmanagedType.BStr)] string JobID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IJobMessages GetJobMessages(
			[In, MarshalAs(UnmanagedType.BStr)] string JobID);

		/// <summary>
		/// parameterNames lets a caller name the result parameters it wants, as an IStringArray.
		/// pOptions is the same IGPResultOptions type that Execute takes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPResult GetJobResult(
			[In, MarshalAs(UnmanagedType.BStr)] string JobID,
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStringArray parameterNames,
			[In, MarshalAs(UnmanagedType.Interface)] IGPResultOptions pOptions);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CancelJob([In, MarshalAs(UnmanagedType.BStr)] string JobID);

		/// <summary>
		/// The esriExecutionType enum is returned as its underlying integer value, and no
		/// marshalling attribute is needed for it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern esriExecutionType GetExecutionType();

		/// <summary>
		/// TransportType is an enum passed by value into the call. The job's data comes back as an
		/// IGDSData interface pointer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.GeoDatabaseDistributed.IGDSData GetResultWorkspace(
			[In, MarshalAs(UnmanagedType.BStr)] string JobID,
			[In] ESRI.ArcGIS.GeoDatabaseDistributed.esriGDSTransportType TransportType);

		/// <summary>
		/// Construct receives its settings as one IPropertySet rather than as separate arguments.
		/// It is the only member of this class that takes a property set.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Construct(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IPropertySet props);

		/// <summary>
		/// The request array is passed by ref but marked only In, so the marshaller sends it into
		/// the call, and the response arrives as the returned array.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte[] HandleBinaryRequest([In] ref byte[] request);

		/// <summary>
		/// Capabilities travels with each string request as its own BSTR, next to the request text.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string HandleStringRequest(
			[In, MarshalAs(UnmanagedType.BStr)] string Capabilities,
			[In, MarshalAs(UnmanagedType.BStr)] string request);

		/// <summary>
		/// IRequestHandler and IRequestHandler2 both declare HandleBinaryRequest and
		/// HandleStringRequest with the same signatures. The public virtual members above serve
		/// calls made through the class or through IRequestHandler, while a call through an
		/// IRequestHandler2 reference comes to these explicit members, which map to that
		/// interface's own slots.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern byte[] ESRI.ArcGIS.esriSystem.IRequestHandler2.HandleBinaryRequest([In] ref byte[] request);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		extern string ESRI.ArcGIS.esriSystem.IRequestHandler2.HandleStringRequest(
			[In, MarshalAs(UnmanagedType.BStr)] string Capabilities,
			[In, MarshalAs(UnmanagedType.BStr)] string request);

		/// <summary>
		/// HandleBinaryRequest2 adds a Capabilities string to the binary request, matching the
		/// string form above.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte[] HandleBinaryRequest2(
			[In, MarshalAs(UnmanagedType.BStr)] string Capabilities,
			[In] ref byte[] request);

		/// <summary>
		/// Activate and Deactivate take no arguments and return nothing. Any failure reaches the
		/// caller only as an exception raised from the failing HRESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Activate();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deactivate();

		/// <summary>
		/// InitLogging hands the object an ILog interface pointer. The object receives it as an In
		/// argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void InitLogging(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ILog Log);

		/// <summary>
		/// The interface id is passed by ref as a System.Guid. With a void return, success codes
		/// from the COM side are discarded and only failing HRESULTs become exceptions.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void InterfaceSupportsErrorInfo([In] ref System.Guid riid);

		/// <summary>
		/// ConfigurationName and TypeName are read-only BSTR properties that come from
		/// IServerObject.
		/// </summary>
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

		/// <summary>
		/// FindExtensionByCLSID takes the class id as a string, not a Guid. FindExtensionByTypeName
		/// takes a name, and both return an IServerObjectExtension.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Server.IServerObjectExtension FindExtensionByCLSID(
			[In, MarshalAs(UnmanagedType.BStr)] string CLSID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Server.IServerObjectExtension FindExtensionByTypeName(
			[In, MarshalAs(UnmanagedType.BStr)] string Name);
	}
	
	/// <summary>
	/// ArcGIS Geoprocessing Configuration Installer class.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
	[System.Runtime.InteropServices.GuidAttribute("2367266A-53D4-4C91-B752-4A16845D4308")]
	[System.Runtime.InteropServices.ClassInterfaceAttribute(
		System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.ComImport()]
	public class GPServerConfigurationFactoryClass : GPServerConfigurationFactory, ESRI.ArcGIS.Server.IConfigurationFactory
	{
		/// <summary>
		/// OnAdd, OnRemove, OnStart and OnStop make up IConfigurationFactory. Only OnAdd returns a
		/// value: an IPropertySet, given back after the call receives the admin object and the
		/// incoming properties.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IPropertySet OnAdd(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Server.IServerObjectAdmin pAdmin,
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IPropertySet pProps);

		/// <summary>
		/// OnRemove is the only one of the four that takes no arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnRemove();

		/// <summary>
		/// OnStart and OnStop take the same pair of arguments as OnAdd: an IServerObjectAdmin
		/// followed by an IPropertySet.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnStart(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Server.IServerObjectAdmin pAdmin,
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IPropertySet props);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnStop(
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Server.IServerObjectAdmin pAdmin,
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IPropertySet props);
	}
	
	/// <summary>
	/// ArcGIS Geoprocessing Function Factory class.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
	[System.Runtime.InteropServices.GuidAttribute("F8AC2C04-DEEC-43F4-86EF-246F91F12856")]
	[System.Runtime.InteropServices.ClassInterfaceAttribute(
		System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.ComImport()]
	public class GPServerFunctionFactoryClass : GPServerFunctionFactory, IGPFunctionFactory
	{
		/// <summary>
		/// GetFunction and GetFunctionName both look up by a name string. The first returns an
		/// IGPFunction and the second an IGPName.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPFunction GetFunction([In, MarshalAs(UnmanagedType.BStr)] string Name);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPName GetFunctionName(
			[In, MarshalAs(UnmanagedType.BStr)] string Name);

		/// <summary>
		/// GetFunctionNames returns an enumerator of IGPName entries, and GetFunctionEnvironments
		/// returns an enumerator of environments. Neither takes arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IEnumGPName GetFunctionNames();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IEnumGPEnvironment GetFunctionEnvironments();
	}
	
	/// <summary>
	/// ArcGIS Geoprocessing Services Remote Service Connection class.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
	[System.Runtime.InteropServices.GuidAttribute("02B03067-0726-40D2-B96F-C037D4348041")]
	[System.Runtime.InteropServices.ClassInterfaceAttribute(
		System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.ComImport()]
	public class GPServerIPClass : GPServerIP, ESRI.ArcGIS.GISClient.IAGSServerObject2,
		ESRI.ArcGIS.GISClient.IAGSServerObject, IGPServer
	{
		/// <summary>
		/// FullName comes from IAGSServerObject and returns an IName interface pointer, like the
		/// FullName of GPSQLExpressionTypeClass.
		/// </summary>
		public virtual extern ESRI.ArcGIS.esriSystem.IName FullName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// HttpTimeout is the only property in this file with a setter. Both accessors are
		/// forwarded to the COM object.
		/// </summary>
		public virtual extern int HttpTimeout
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			// The In attribute on the setter marks the int as passed into the COM object.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// From here on, the class repeats the IGPServer members of GPServerClass with the same
		/// signatures. A caller typed on IGPServer can switch between the two classes without
		/// changing its calls.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IStringArray GetToolNames();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfos GetToolInfos();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfo GetToolInfo([In, MarshalAs(UnmanagedType.BStr)] string ToolName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IStringArray GetTaskNames();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPToolInfos GetTaskInfos();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetResultMapServerName();

		/// <summary>
		/// Execute behaves as in GPServerClass from the caller's side: it takes a tool name, values
		/// and options and returns an IGPResult from the same call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPResult Execute(
			[In, MarshalAs(UnmanagedType.BStr)] string ToolName,
			[In, MarshalAs(UnmanagedType.Interface)] IGPValues Values,
			[In, MarshalAs(UnmanagedType.Interface)] IGPResultOptions pOptions);

		/// <summary>
		/// SubmitJob returns the string that the job methods below each take as their JobID.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string SubmitJob(
			[In, MarshalAs(UnmanagedType.BStr)] string ToolName,
			[In, MarshalAs(UnmanagedType.Interface)] IGPValues Values);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.esriSystem.esriJobStatus GetJobStatus(
			[In, MarshalAs(UnmanagedType.BStr)] string JobID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IJobMessages GetJobMessages(
			[In, MarshalAs(UnmanagedType.BStr)] string JobID);

		/// <summary>
		/// As in GPServerClass, result options are supplied when results are fetched, not when the
		/// job is submitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPResult GetJobResult(
			[In, MarshalAs(UnmanagedType.BStr)] string JobID,
			[In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStringArray parameterNames,
			[In, MarshalAs(UnmanagedType.Interface)] IGPResultOptions pOptions);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CancelJob([In, MarshalAs(UnmanagedType.BStr)] string JobID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern esriExecutionType GetExecutionType();

		/// <summary>
		/// GetResultWorkspace closes the job calls: it takes the job string and an enum transport
		/// type and returns the job's data as an IGDSData.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.GeoDatabaseDistributed.IGDSData GetResultWorkspace(
			[In, MarshalAs(UnmanagedType.BStr)] string JobID,
			[In] ESRI.ArcGIS.GeoDatabaseDistributed.esriGDSTransportType TransportType);
	}
}
