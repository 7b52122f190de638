/*
 * Declares five COM-imported classes: a dataset-type domain, a date value, a date data type, a
 * map-cache deletion tool and a double value. Every member is extern and has no body. Because each
 * class is ComImport with a Guid, new GPDateClass() and its siblings ask COM to create the object
 * registered under that Guid. Casting an instance to one of the interfaces it lists performs a
 * QueryInterface. ClassInterface None means .NET publishes no class interface of its own, so
 * callers work through the listed interfaces, grouped here in one region per interface.
 * InternalCall routes each call to the native object rather than to managed code.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.DataSourcesFile;
using ESRI.ArcGIS.Carto;

namespace ESRI.ArcGIS.Geoprocessing
{

	/// <summary>
	/// A domain that restricts values to a set of dataset types.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("507CDA98-CEFD-4BFC-BF14-21A41B773E2D")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport()]
	public class GPDatasetDomainClass : GPDatasetDomain, IClone, IXMLSerialize, IPersistStream, IGPDomain, IGPDatasetDomain, IGxFilterInfo
	{
		#region ESRI.ArcGIS.esriSystem.IClone
		/// <summary>
		/// Clone returns the new object typed as IClone, so callers cast it to the interface they
		/// need. Assign works the other way: it takes src and changes this existing instance.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IClone Clone();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In][MarshalAs(UnmanagedType.Interface)] IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In][MarshalAs(UnmanagedType.Interface)] IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In][MarshalAs(UnmanagedType.Interface)] IClone other);
		#endregion

		#region ESRI.ArcGIS.esriSystem.IXMLSerialize
		/// <summary>
		/// Serialize and Deserialize both work through an IXMLSerializeData that the caller
		/// supplies, and neither returns a value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);
		#endregion

		#region ESRI.ArcGIS.esriSystem.IPersistStream
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In][MarshalAs(UnmanagedType.Interface)] IStream pstm);

		/// <summary>
		/// fClearDirty is an int rather than a bool, following the Win32 BOOL of the standard
		/// IPersistStream Save; a nonzero value asks for the dirty state to be cleared after
		/// saving.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In][MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);

		/// <summary>
		/// The size comes back through an out _ULARGE_INTEGER, a 64-bit unsigned struct, not as a
		/// return value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
		#endregion

		#region ESRI.ArcGIS.Geodatabase.IGPDomain
		/// <summary>
		/// MemberOf returns an IGPMessage instead of a bool, so any verdict on the value comes back
		/// inside that message object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage MemberOf([In][MarshalAs(UnmanagedType.Interface)] IGPValue Value);
		#endregion

		#region ESRI.ArcGIS.Geoprocessing.IGPDatasetDomain
		/// <summary>
		/// AddType and DeleteType each take a single esriDatasetType, so a domain that admits
		/// several dataset types needs one AddType call per type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddType([In] esriDatasetType Type);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DeleteType([In] esriDatasetType Type);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IArray MakeList([In][MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		#endregion

		#region ESRI.ArcGIS.Geodatabase.IGxFilterInfo
		/// <summary>
		/// Both setters take two bools, filter and Type, which COM interop marshals as
		/// VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetVersionedFilter([In] bool filter, [In] bool Type);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCanVersionFilter([In] bool filter, [In] bool Type);

		/// <summary>
		/// The open and save filter lists are exposed as get_ methods marked SpecialName, the form
		/// of a COM property getter. Each returns an IArray, and no setter is declared for either.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[SpecialName]
		public virtual extern IArray get_OpenGxObjectFilters();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[SpecialName]
		public virtual extern IArray get_SaveGxObjectFilters();
		#endregion
	}

	/// <summary>
	/// A date value.
	/// </summary>
	[Guid("BED6F22B-AD8E-440E-8DD5-B416396B6FD4")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport()]
	public class GPDateClass : GPDate, IGPValue, IGPVariant, IGPDate, IClone, IXMLSerialize, IPersistStream
	{
		#region ESRI.ArcGIS.Geodatabase.IGPValue

		public virtual extern IGPDataType DataType { get; }

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Empty();

		/// <summary>
		/// GetAsText and SetAsText move the value as BSTR text. SetAsText returns an IGPMessage, so
		/// its outcome is reported through that object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsText();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage SetAsText([In][MarshalAs(UnmanagedType.BStr)] string text);
		#endregion

		#region ESRI.ArcGIS.esriSystem.IClone

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IClone Clone();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In][MarshalAs(UnmanagedType.Interface)] IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In][MarshalAs(UnmanagedType.Interface)] IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In][MarshalAs(UnmanagedType.Interface)] IClone other);
		#endregion

		#region ESRI.ArcGIS.esriSystem.IXMLSerialize

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);
		#endregion

		#region ESRI.ArcGIS.esriSystem.IPersistStream

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In][MarshalAs(UnmanagedType.Interface)] IStream pstm);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In][MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
		#endregion
	}

	/// <summary>
	/// A data type object for date values.
	/// </summary>
	[Guid("753BD649-CAEC-4594-A2A0-3D11070AB800")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport()]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPDateTypeClass : GPDateType, IGPDataType, IGPDateType, IClone
	{
		#region ESRI.ArcGIS.Geodatabase.IGPDataType

		/// <summary>
		/// Each get_ method marked SpecialName is the getter of a COM property, written out as a
		/// method. The string getters return a BSTR marshaled to a .NET string.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern string get_Name();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[SpecialName]
		public virtual extern string get_DisplayName();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[SpecialName]
		public virtual extern UID get_ControlCLSID();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[SpecialName]
		public virtual extern IName get_FullName();

		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern string get_HelpFile();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_HelpContext();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_MetadataFile();

		/// <summary>
		/// CreateValue builds an IGPValue from text. ValidateDataType and ValidateValue both answer
		/// with an IGPMessage, and the second checks the value against the IGPDomain passed with
		/// it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPValue CreateValue([In][MarshalAs(UnmanagedType.BStr)] string text);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage ValidateDataType([In][MarshalAs(UnmanagedType.Interface)] IGPDataType Type);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage ValidateValue([In][MarshalAs(UnmanagedType.Interface)] IGPValue Value, [In][MarshalAs(UnmanagedType.Interface)] IGPDomain Domain);
		#endregion

		#region ESRI.ArcGIS.esriSystem.IClone

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IClone Clone();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In][MarshalAs(UnmanagedType.Interface)] IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In][MarshalAs(UnmanagedType.Interface)] IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In][MarshalAs(UnmanagedType.Interface)] IClone other);
		#endregion
	}

	/// <summary>
	/// Deletes a map cache from a map server
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("D9BD0F46-BC3B-40B7-9FF8-93C521A589BF")]
	[ComImport()]
	public class GPDeleteMapServerCacheClass : GPDeleteMapServerCache, IGPFunction
	{
		#region ESRI.ArcGIS.Geoprocessing.IGPFunction

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsLicensed();

		/// <summary>
		/// GetRenderer returns a VARIANT (UnmanagedType.Struct) as object, so the caller must test
		/// the runtime type of what comes back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object GetRenderer([In][MarshalAs(UnmanagedType.Interface)] IGPParameter pParam);

		/// <summary>
		/// Validate and Execute take the same IArray of parameter values and the same environment
		/// manager. Validate adds the updateValues flag and returns IGPMessages. Execute returns
		/// nothing but takes a trackcancel and an IGPMessages from the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessages Validate([In][MarshalAs(UnmanagedType.Interface)] IArray paramvalues, [In] bool updateValues, [In][MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager envMgr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Execute([In][MarshalAs(UnmanagedType.Interface)] IArray paramvalues, [In][MarshalAs(UnmanagedType.Interface)] ITrackCancel trackcancel, [In][MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager envMgr, [In][MarshalAs(UnmanagedType.Interface)] IGPMessages message);
		#endregion
	}

	/// <summary>
	/// Double value.
	/// </summary>
	[Guid("374C4574-5D6E-4D77-9A67-5489C6BBE932")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport()]
	public class GPDoubleClass : GPDouble, IGPValue, IGPVariant, IGPDouble, IClone, IXMLSerialize, IPersistStream
	{
		#region ESRI.ArcGIS.Geodatabase.IGPValue

		/// <summary>
		/// GPDoubleClass lists the same interfaces as GPDateClass in the same order, with IGPDouble
		/// in place of IGPDate, and declares the same members. Only the class Guid and that one
		/// interface differ.
		/// </summary>
		public virtual extern IGPDataType DataType { get; }

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Empty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsText();

		/// <summary>
		/// SetAsText returns an IGPMessage rather than a bool, so the result of parsing the text is
		/// reported through that object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage SetAsText([In][MarshalAs(UnmanagedType.BStr)] string text);
		#endregion

		#region ESRI.ArcGIS.esriSystem.IClone

		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern IClone Clone();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In][MarshalAs(UnmanagedType.Interface)] IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In][MarshalAs(UnmanagedType.Interface)] IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In][MarshalAs(UnmanagedType.Interface)] IClone other);
		#endregion

		#region ESRI.ArcGIS.esriSystem.IXMLSerialize

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);
		#endregion

		#region ESRI.ArcGIS.esriSystem.IPersistStream

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In][MarshalAs(UnmanagedType.Interface)] IStream pstm);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In][MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);

		/// <summary>
		/// As in the other classes, the byte size for a save comes back through the out
		/// _ULARGE_INTEGER, and the method itself returns nothing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
		#endregion
	}
}
