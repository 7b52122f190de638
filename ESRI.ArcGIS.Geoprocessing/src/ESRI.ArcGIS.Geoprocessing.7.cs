/*
 * Declares four classes whose members are all extern and marked InternalCall, so no logic runs in
 * managed code. The runtime creates the native COM object registered under each class's Guid, and
 * every call is forwarded to that object. The classes are a random number generator value, its
 * data type descriptor, a range domain with minimum and maximum values, and a raster catalog layer
 * value. All state lives in the native objects, and each call marshals its data: strings as BSTR,
 * interface types as COM pointers, and object values as VARIANTs. A failing HRESULT from any call
 * becomes a .NET exception, because none of the members sets PreserveSig.
 */
using System;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	
	/// <summary>
	/// Managed wrapper for a native random number generator value. ComImport with this Guid makes
	/// new ask COM for the object registered under that CLSID. ClassInterfaceType.None means no
	/// class interface is generated, so callers reach the object only through the listed
	/// interfaces. The class has no fields: seed, generator state and value all stay in the native
	/// object.
	/// </summary>
	[Guid("A5C6674B-BCA6-46C8-8205-B5B958EEAEB9")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport()]
	public class GPRandomNumberGeneratorClass : GPRandomNumberGenerator, ESRI.ArcGIS.Geodatabase.IGPValue, IGPRandomNumberGenerator, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
	{
		#region ESRI.ArcGIS.Geodatabase.IGPValue Implementation

		/// <summary>
		/// Read-only, so the data type cannot be swapped from managed code. Each read crosses into
		/// native code and returns a COM interface pointer wrapped for .NET.
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Asks the native object whether it currently holds a value. The managed side caches
		/// nothing, so the answer reflects the last Empty, SetAsText, Assign, Load or Deserialize
		/// done natively.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();

		/// <summary>
		/// Clears the value inside the native object. A later IsEmpty call sees that state, because
		/// both calls work on the same native instance.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Empty();

		/// <summary>
		/// The native BSTR result is converted into a .NET string on return.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetAsText();

		/// <summary>
		/// Hands text to the native object to parse into its value. The outcome comes back as an
		/// IGPMessage object rather than a bool, so the caller has to inspect the returned message
		/// to learn whether the text was accepted.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), In()] string text);

		#endregion

		#region ESRI.ArcGIS.Geoprocessing.IGPRandomNumberGenerator Implementation

		/// <summary>
		/// Seed and generator type are passed by value and marked In, so the marshaler copies them
		/// one way and changes neither on return. The generator state they set up lives only in the
		/// native object.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Initialize([In()] int Seed, [In()] ESRI.ArcGIS.Geoprocessing.esriRandomNumberGeneratorType Type);

		/// <summary>
		/// Works only on native state, since this class has no managed fields that could be reset
		/// alongside it.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Reset();

		/// <summary>
		/// The distribution text goes across as a BSTR and is interpreted entirely by the native
		/// generator. Managed code does not check its format, so a string the native side rejects
		/// with a failing HRESULT surfaces as an exception rather than a special return value.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern double GetValue([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), In()] string distribution);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IClone Implementation

		/// <summary>
		/// The copy comes back typed as IClone. A caller needs a cast to the concrete interface,
		/// such as IGPRandomNumberGenerator, before using it as a generator.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		/// <summary>
		/// Copies the state of src into this native object. src is In-only and is not changed by
		/// the marshaler.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Assign([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone src);

		/// <summary>
		/// The comparison runs in native code against the other object's interface pointer. Managed
		/// Equals is not involved.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone other);

		/// <summary>
		/// Separate from IsEqual: the two are distinct native calls and can give different answers
		/// for the same pair of objects.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone other);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IXMLSerialize Implementation

		/// <summary>
		/// The native object writes its state into the supplied serialization data object. Nothing
		/// is returned, so any failure appears only as an exception.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		/// <summary>
		/// Reads state from the data object back into this native instance, replacing what it held.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IPersistStream Implementation

		/// <summary>
		/// Standard IPersistStream call that yields the CLSID a reader needs to create the right
		/// object before calling Load on it.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		/// <summary>
		/// Under IPersistStream the answer is carried by the success HRESULT, S_OK or S_FALSE.
		/// Declared void here, the call returns normally for either success code, and only a
		/// failing code raises an exception.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		/// <summary>
		/// Reads this object's state from the stream at the stream's current position, in the form
		/// Save writes.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Load([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IStream pstm);

		/// <summary>
		/// fClearDirty is a COM BOOL carried as an int. Any nonzero value asks the object to clear
		/// its dirty flag after writing, and zero leaves the flag as it was.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Save([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IStream pstm, [In()] int fClearDirty);

		/// <summary>
		/// Returns, through the out _ULARGE_INTEGER, the native object's upper bound on the bytes
		/// Save will write. Callers can use it to size a stream before saving.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion
	}

	/// <summary>
	/// Managed wrapper for a native data type descriptor. Like the other classes here, it is
	/// created through COM by its Guid and reached only through its interfaces, because no class
	/// interface is generated.
	/// </summary>
	[Guid("9639CDBB-49CE-45F7-BFC4-62103D450810")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport()]
	public class GPRandomNumberGeneratorTypeClass : GPRandomNumberGeneratorType, ESRI.ArcGIS.Geodatabase.IGPDataType, IGPRandomNumberGeneratorType, ESRI.ArcGIS.esriSystem.IClone
	{
		#region ESRI.ArcGIS.Geodatabase.IGPDataType Implementation

		/// <summary>
		/// Read-only BSTR property. Each read asks the native object and converts the result to a
		/// .NET string.
		/// </summary>
		public virtual extern string Name
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// Read-only as well. Any text shown to a user comes from the native object, not from
		/// managed code.
		/// </summary>
		public virtual extern string DisplayName
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// Returns a UID object through a COM interface pointer. Managed code only passes it along.
		/// </summary>
		public virtual extern ESRI.ArcGIS.esriSystem.UID ControlCLSID
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Read-only IName pointer produced by the native object on each read.
		/// </summary>
		public virtual extern ESRI.ArcGIS.esriSystem.IName FullName
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Read-only. The path text comes from native code unchanged apart from BSTR conversion.
		/// </summary>
		public virtual extern string HelpFile
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// Plain int with no marshaling attribute, since an int crosses COM without conversion.
		/// </summary>
		public virtual extern int HelpContext
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Read-only BSTR property, handled like HelpFile.
		/// </summary>
		public virtual extern string MetadataFile
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// Builds a new IGPValue from text inside the native descriptor. The caller gets only the
		/// interface pointer and must check whether the result is usable.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPValue CreateValue([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), In()] string text);

		/// <summary>
		/// Compares another data type with this one natively. The verdict comes back as an
		/// IGPMessage object, not as a bool.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.Geodatabase.IGPDataType Type);

		/// <summary>
		/// Checks a value against this data type and the given domain in one native call, both
		/// passed as In-only interface pointers. The result is again an IGPMessage the caller must
		/// inspect.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.Geodatabase.IGPValue Value, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.Geodatabase.IGPDomain Domain);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IClone Implementation

		/// <summary>
		/// Returns an IClone pointer to a native copy of this descriptor. Cast it before using it
		/// as a data type.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		/// <summary>
		/// Overwrites this descriptor's native state with that of src.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Assign([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone src);

		/// <summary>
		/// The comparison is done by the native object, not by managed equality.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone other);

		/// <summary>
		/// A separate native test from IsEqual, so the two can disagree for the same pair.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone other);

		#endregion
	}

	/// <summary>
	/// Managed wrapper for a native range domain holding a minimum and a maximum, with membership
	/// testing, cloning, XML serialization and stream persistence. All of these are delegated
	/// through COM like the other classes here.
	/// </summary>
	[Guid("5B2241C0-A61C-11D5-931D-0080C71A3226")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport()]
	public class GPRangeDomainClass : GPRangeDomain, ESRI.ArcGIS.Geodatabase.IRangeDomain, ESRI.ArcGIS.Geodatabase.IGPDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
	{
		#region ESRI.ArcGIS.Geodatabase.IRangeDomain Implementation

		/// <summary>
		/// Marshaled as a VARIANT (UnmanagedType.Struct), so any boxed .NET value converts on the
		/// way in, for example an int 10 or a double 0.5. Whether that kind of value is accepted is
		/// decided by the native domain, not by managed code.
		/// </summary>
		public virtual extern object MinValue
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
			get;
			// Setting replaces the native minimum. No check against MaxValue happens on the
			// managed side.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), In()]
			set;
		}

		/// <summary>
		/// Same VARIANT marshaling as MinValue. The getter returns a boxed object whose runtime
		/// type depends on what the native side stored.
		/// </summary>
		public virtual extern object MaxValue
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
			get;
			// Setting replaces the native maximum. Any ordering check against MinValue can only
			// happen in native code.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), In()]
			set;
		}

		#endregion

		#region ESRI.ArcGIS.Geodatabase.IGPDomain Implementation

		/// <summary>
		/// Tests a value against the domain natively. The verdict is an IGPMessage object rather
		/// than a bool, so the caller reads the message to learn whether the value fits.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.Geodatabase.IGPValue Value);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IClone Implementation

		/// <summary>
		/// The copy is typed as IClone and needs a cast to IRangeDomain or IGPDomain before use.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		/// <summary>
		/// Copies the state of src, including its bounds, into this native domain.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Assign([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone src);

		/// <summary>
		/// Native comparison with the other domain.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone other);

		/// <summary>
		/// A separate native test from IsEqual.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone other);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IXMLSerialize Implementation

		/// <summary>
		/// Writes the domain's native state into the serialization data object.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		/// <summary>
		/// Reads state from the data object into this domain, replacing the bounds it held.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IPersistStream Implementation

		/// <summary>
		/// Yields the CLSID a reader needs to recreate this class before calling Load.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		/// <summary>
		/// Returns normally for either success HRESULT, so the clean-or-dirty answer does not reach
		/// the caller. Only a failing code raises an exception.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		/// <summary>
		/// Reads the domain's state from the stream's current position.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Load([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IStream pstm);

		/// <summary>
		/// A nonzero fClearDirty asks the object to clear its dirty flag after writing, and zero
		/// leaves the flag alone.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Save([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IStream pstm, [In()] int fClearDirty);

		/// <summary>
		/// Returns the upper bound on the bytes Save will write for this domain.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion
	}

	/// <summary>
	/// Managed wrapper for a native raster catalog layer value that combines layer naming, an area
	/// of interest, dataset extent and spatial reference, an object id set, and Describe lookups.
	/// Value handling, cloning, XML serialization and stream persistence are included as well.
	/// Every member is forwarded to the one native instance, so all these facets share its state.
	/// </summary>
	[Guid("608F0FF1-DFEC-4881-A651-2BC5CE5ACD73")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport()]
	public class GPRasterCatalogLayerClass : GPRasterCatalogLayer, IGPRasterCatalogLayer, ESRI.ArcGIS.DataSourcesFile.IGPLayer, ESRI.ArcGIS.Geodatabase.IDEGeoDataset, IGPTableView, ESRI.ArcGIS.Geodatabase.IGPValue, ESRI.ArcGIS.Geodatabase.IGPDescribe, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IPersistStream
	{
		#region ESRI.ArcGIS.DataSourcesFile.IGPLayer Implementation

		/// <summary>
		/// Read-write BSTR property. Reads and writes both go straight to the native layer, with no
		/// managed copy kept.
		/// </summary>
		public virtual extern string NameString
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
			// The value is marshaled In-only as a BSTR, and the native layer decides what name
			// text is valid.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), In()]
			set;
		}

		/// <summary>
		/// The envelope crosses as a COM interface pointer. The native object, not a managed copy,
		/// is what the getter returns and the setter receives.
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geometry.IEnvelope AreaOfInterest
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
			// Sets the area of interest from an envelope object. SetAOICoords does the same job
			// from four numbers.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()]
			set;
		}

		/// <summary>
		/// Argument order is x minimum, y minimum, x maximum, y maximum. All four are double, so
		/// swapping yMin and xMax is not caught at compile time. For example, (0, 0, 100, 50)
		/// describes a box 100 units wide and 50 tall.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void SetAOICoords([In()] double xMin, [In()] double yMin, [In()] double xMax, [In()] double yMax);

		#endregion

		#region ESRI.ArcGIS.Geodatabase.IDEGeoDataset Implementation

		/// <summary>
		/// Read-write interface property that connects this layer to a native data element.
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IDataElement DataElement
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
			// The assigned data element is passed In-only as an interface pointer and held by the
			// native layer.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()]
			set;
		}

		/// <summary>
		/// Read-write envelope held by the native layer. It is separate from AreaOfInterest, and
		/// managed code does not tie the two together.
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geometry.IEnvelope Extent
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
			// Setting passes the envelope pointer to native code, and managed code does not check
			// it.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()]
			set;
		}

		/// <summary>
		/// Read-write spatial reference, passed as a COM interface pointer in both directions.
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geometry.ISpatialReference SpatialReference
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
			// Managed code does no projection or validation. Any checks belong to the native
			// layer.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()]
			set;
		}

		#endregion

		#region ESRI.ArcGIS.Geoprocessing.IGPTableView Implementation

		/// <summary>
		/// Adds one object id, passed by value, to a set the native layer keeps. The set is not
		/// visible from managed code.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void AddToFIDSet([In()] int oid);

		#endregion

		#region ESRI.ArcGIS.Geodatabase.IGPValue Implementation

		/// <summary>
		/// Read-only, so the data type of this layer value comes from the native object on each
		/// read.
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Reports whether the native layer value is empty, reflecting the last Empty, SetAsText,
		/// Assign, Load or Deserialize call.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();

		/// <summary>
		/// Clears the native value. Later IsEmpty calls see the change because they query the same
		/// instance.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Empty();

		/// <summary>
		/// Returns the native text form of the layer value, converted from BSTR.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetAsText();

		/// <summary>
		/// Parses text into the native layer value. The outcome is returned as an IGPMessage, which
		/// the caller must inspect.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), In()] string text);

		#endregion

		#region ESRI.ArcGIS.Geodatabase.IGPDescribe Implementation

		/// <summary>
		/// The Name argument picks what to describe, and the result comes back as a VARIANT boxed
		/// into object. Its runtime type depends on the request, so callers must test or cast it
		/// before use.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		public virtual extern object Describe([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), In()] string Name);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IXMLSerialize Implementation

		/// <summary>
		/// Writes the layer's native state into the serialization data object.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		/// <summary>
		/// Reads the layer state from the data object into this instance, replacing its current
		/// value.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IClone Implementation

		/// <summary>
		/// The copy comes back as IClone and must be cast to IGPRasterCatalogLayer or another
		/// listed interface before use.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		/// <summary>
		/// Copies the state of src into this native layer.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Assign([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone src);

		/// <summary>
		/// Native comparison with the other object.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone other);

		/// <summary>
		/// A separate native test from IsEqual.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IClone other);

		#endregion

		#region ESRI.ArcGIS.esriSystem.IPersistStream Implementation

		/// <summary>
		/// Yields the CLSID needed to recreate this class before calling Load.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		/// <summary>
		/// Returns normally for either success HRESULT. Only a failing code produces an exception.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		/// <summary>
		/// Reads the layer state from the stream's current position.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Load([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IStream pstm);

		/// <summary>
		/// A nonzero fClearDirty clears the dirty flag after writing, and zero keeps it.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Save([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface), In()] ESRI.ArcGIS.esriSystem.IStream pstm, [In()] int fClearDirty);

		/// <summary>
		/// Returns the upper bound on the bytes Save will write for this layer.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion
	}
}
