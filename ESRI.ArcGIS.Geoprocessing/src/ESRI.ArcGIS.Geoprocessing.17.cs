/*
 * Declares managed wrappers for two creatable COM classes, MdProcessClass and MdVariableClass, in
 * the geoprocessing library. Every member is extern with MethodImplOptions.InternalCall on a
 * ComImport class, so the runtime forwards each call to the underlying COM object and no managed
 * logic runs here. The marshaling attributes fix how arguments cross that boundary: strings travel
 * as BSTR and object arguments as COM interface pointers. Both classes carry the same IClone,
 * IMdElement, IPersistStream and IXMLSerialize members. MdProcessClass adds parameter, validation,
 * execution and toolbox-event members, while MdVariableClass adds value, list and expression
 * members.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	#region Coclasses

	/// <summary>
	/// Coclass MdProcess.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate),
	Guid("3ADA678C-034D-497C-B893-7ED9E40CA9D0")]
	[ClassInterface(ClassInterfaceType.None)]
	public class MdProcessClass : MdProcess, ESRI.ArcGIS.esriSystem.IClone, IMdElement, IMdProcess, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.esriSystem.IXMLSerialize, IGPToolboxEvents 
	{
		/// <summary>
		/// Writing new MdProcessClass() makes the runtime create the COM object registered under
		/// the Guid above. ClassInterfaceType.None means no class interface is generated, so
		/// callers reach members through the listed interfaces. Clone hands back the copy typed
		/// only as IClone, so callers cast it to the interface they need.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();
		/// <summary>
		/// Assign, IsEqual and IsIdentical all take the other object as IClone, so any object
		/// implementing that interface can be passed; the comparison itself is done by the COM
		/// object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		/// <summary>
		/// The direction and connection-type enums passed here are the same pair that IsDependentOn
		/// takes, so a dependents query and a single-element check can use matching arguments.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern IEnumMdElement GetDependents([In] esriMdDirection Direction, [In] esriMdConnectionType ConnectionType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsDependentOn([In, MarshalAs(UnmanagedType.Interface)] IMdElement pMdElement, [In] esriMdDirection Direction, [In] esriMdConnectionType ConnectionType);
		/// <summary>
		/// Validate returns a new IGPMessages object rather than filling one the caller supplies;
		/// updateValues and the environment manager are passed straight through to the COM object.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessages Validate([In] bool updateValues, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessages GetMessages();
		/// <summary>
		/// Parameters are addressed by a string Name marshaled as BSTR, and values travel as
		/// IGPValue interface pointers in both directions.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetParameterValue([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPValue GetParameterValue([In, MarshalAs(UnmanagedType.BStr)] string Name);
		/// <summary>
		/// Unlike Validate, Execute writes into an IGPMessages object the caller supplies, so that
		/// object must exist before the call and is read afterwards; trackcancel is passed as an
		/// ITrackCancel interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Execute([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ITrackCancel trackcancel, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPMessages Messages);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsToolValid();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool NeedsRepair();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RepairParameters();
		/// <summary>
		/// Under the IPersistStream contract, the class ID returned here is what identifies which
		/// class to create when a saved stream is loaded again.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
		/// <summary>
		/// fClearDirty is an int following the COM BOOL convention, where any nonzero value means
		/// true, here asking the object to clear its dirty state after saving.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
		/// <summary>
		/// The size comes back through an out 64-bit unsigned _ULARGE_INTEGER as the byte count
		/// Save may need for the stream.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
		/// <summary>
		/// Serialize and Deserialize persist through an IXMLSerializeData object, alongside the
		/// stream-based Load and Save pair above.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		/// <summary>
		/// The On... members implement IGPToolboxEvents; OnToolboxRenamed receives both the old and
		/// the new name as BSTR strings, and the tool callbacks each receive an IGPTool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnToolboxDeleted();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnToolboxRenamed([In, MarshalAs(UnmanagedType.BStr)] string oldName, [In, MarshalAs(UnmanagedType.BStr)] string newName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnToolAdded([In, MarshalAs(UnmanagedType.Interface)] IGPTool Tool);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnToolDeleted([In, MarshalAs(UnmanagedType.Interface)] IGPTool Tool);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnToolStored([In, MarshalAs(UnmanagedType.Interface)] IGPTool Tool);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnToolStateChanged([In, MarshalAs(UnmanagedType.Interface)] IGPTool Tool);
	}

	/// <summary>
	/// Coclass MdVariable.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate),
	Guid("3A65F387-1E32-452E-9201-A3D104868D06")]
	[ClassInterface(ClassInterfaceType.None)]
	public class MdVariableClass : MdVariable, ESRI.ArcGIS.esriSystem.IClone, IMdElement, IMdVariable, ESRI.ArcGIS.Geodatabase.IGPVariable, ESRI.ArcGIS.Geodatabase.IGPValue, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.esriSystem.IXMLSerialize, IMdList, IGPValueExpression 
	{
		/// <summary>
		/// Creation works as for MdProcessClass, through the Guid above. Besides the shared
		/// members, this class also implements IGPVariable, IGPValue, IMdList and
		/// IGPValueExpression, so one object answers as a variable, a value, a list and an
		/// expression.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern IEnumMdElement GetDependents([In] esriMdDirection Direction, [In] esriMdConnectionType ConnectionType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsDependentOn([In, MarshalAs(UnmanagedType.Interface)] IMdElement pMdElement, [In] esriMdDirection Direction, [In] esriMdConnectionType ConnectionType);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessages Validate([In] bool updateValues, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessages GetMessages();
		/// <summary>
		/// Name is implemented explicitly, so it is reachable only through an IGPVariable reference
		/// and not on the class itself.
		/// </summary>
		extern string ESRI.ArcGIS.Geodatabase.IGPVariable.Name
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
		}
		/// <summary>
		/// Value, DataType and Derived are declared as get_/set_ method pairs marked SpecialName
		/// instead of C# properties, so code holding the class type calls them as ordinary methods.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPValue get_Value();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName]
		public virtual extern void set_Value([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType get_DataType();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName]
		public virtual extern void set_DataType([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType DataType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName]
		public virtual extern bool get_Derived();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName]
		public virtual extern void set_Derived([In] bool Derived);
		/// <summary>
		/// IGPValue.DataType is read-only and implemented explicitly so it does not clash with the
		/// public get_DataType/set_DataType pair; callers holding an IGPValue reference reach this
		/// getter.
		/// </summary>
		extern ESRI.ArcGIS.Geodatabase.IGPDataType ESRI.ArcGIS.Geodatabase.IGPValue.DataType
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		/// <summary>
		/// IsEmpty and Empty are the IGPValue members for testing and clearing the value; both are
		/// answered by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Empty();
		/// <summary>
		/// This parameterless GetAsText belongs to IGPValue; the overload at the end of the class
		/// takes an IGPVariableManager, and the two differ only by that argument.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern string GetAsText();
		/// <summary>
		/// SetAsText takes the text as BSTR and returns an IGPMessage instead of void, so the
		/// outcome of the call comes back to the caller as a message object.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In, MarshalAs(UnmanagedType.BStr)] string text);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		/// <summary>
		/// The list members address entries by int Index; AddValue takes only the value, while
		/// InsertValue also takes the position to insert at.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddValue([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void InsertValue([In] int Index, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void MoveValue([In] int Index, [In] int Direction);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveValue([In] int Index);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveAll();
		/// <summary>
		/// GetValues returns two outputs at once, an IArray of values and an ILongArray of flags,
		/// and SetValues takes the same pair of array types, so the result of one call can be
		/// passed to the other.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetValues([In] bool bClone, [Out, MarshalAs(UnmanagedType.Interface)] out ESRI.ArcGIS.esriSystem.IArray ppValues, [Out, MarshalAs(UnmanagedType.Interface)] out ESRI.ArcGIS.esriSystem.ILongArray ppFlags);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetValues([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray pValues, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ILongArray pFlags);
		/// <summary>
		/// Valence is read and written as a plain int through the GetValence and SetValence pair.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int GetValence();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetValence([In] int valence);
		/// <summary>
		/// Altered flags are read and written one entry at a time by int Index, with the flag
		/// itself passed as an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int GetAlteredFlag([In] int Index);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetAlteredFlag([In] int Index, [In] int flag);
		/// <summary>
		/// ResolveValue and the GetAsText overload below both take an IGPVariableManager, which is
		/// passed through to the COM object when producing the result.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPValue ResolveValue([In, MarshalAs(UnmanagedType.Interface)] IGPVariableManager pVariableManager);
		/// <summary>
		/// Variable names come back as an IStringArray rather than a managed string array.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.esriSystem.IStringArray GetVariableNames();
		/// <summary>
		/// This overload implements the IGPValueExpression GetAsText; C# tells it apart from the
		/// parameterless IGPValue version only by its IGPVariableManager argument.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern string GetAsText([In, MarshalAs(UnmanagedType.Interface)] IGPVariableManager pVariableManager);
	}
	#endregion
}
