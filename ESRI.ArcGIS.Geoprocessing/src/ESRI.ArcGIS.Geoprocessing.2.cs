/*
 * Declares four COM-imported classes whose methods are all extern with InternalCall, so no managed
 * method body ever runs. The runtime sends each call through a runtime callable wrapper to a
 * native object created from the class's Guid. ClassInterfaceType.None means no class interface is
 * generated, so callers reach these members through the listed interfaces or the declared methods.
 * Strings cross as BSTRs and objects as COM interface pointers. No state is kept on the managed
 * side: all state, call-order rules and handling of bad input live in the native object. A failing
 * HRESULT comes back as a managed exception.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// Wrapper for a coded-value domain. By signature it maps a name string to an IGPValue and
	/// back, is built up one code at a time or from two strings at once, and can be read by index.
	/// Calling new on this class creates the native object from the CLSID in the Guid attribute. It
	/// also carries the IClone, XML and stream persistence contracts, so a domain can be copied and
	/// saved along with whatever holds it.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport, global::System.Runtime.InteropServices.Guid("A11E0871-6607-4BD4-87D0-35E0189AEE59"), global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None), global::System.Runtime.InteropServices.TypeLibType(2)]
	public class GPCodedValueDomainClass : GPCodedValueDomain, ESRI.ArcGIS.Geodatabase.IGPCodedValueDomain, ESRI.ArcGIS.Geodatabase.IGPDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
	{
		/// <summary>
		/// SpecialName marks this as the getter of the CodeCount property, so property syntax on
		/// the interface binds here. The int comes back as-is, with no conversion.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		public extern virtual int get_CodeCount();
		/// <summary>
		/// Index crosses as a plain 32-bit int, and nothing on the managed side checks its range.
		/// An out-of-range index is handled natively, and if the native side fails it, the caller
		/// sees an exception. The returned BSTR is copied into a managed string, and the marshaler
		/// frees the native copy.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public extern virtual string get_Name([global::System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// Same indexing rules as the name getter. The result is an IGPValue interface pointer
		/// wrapped in a runtime callable wrapper, so the value object stays native and is not
		/// copied into managed memory.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geodatabase.IGPValue get_Value([global::System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// Name is marshaled to a BSTR only for the duration of the call. What comes back for a
		/// name with no match is decided by the native code, so test the result before using it.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geodatabase.IGPValue FindValue([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		/// <summary>
		/// The value goes as an interface pointer and its label as a BSTR. Because the two
		/// parameters have different types, the compiler catches swapped arguments here.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void AddCode([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		/// <summary>
		/// Both parameters are strings, so swapping Value and Name still compiles and silently
		/// stores a reversed pair. Keep the argument order value first, then name, as with the
		/// IGPValue overload.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void AddStringCode([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		/// <summary>
		/// The entry to remove is identified by its IGPValue, not by name or index. To delete by
		/// name, first resolve the value with the name lookup.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void DeleteCode([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
		/// <summary>
		/// Takes and returns nothing; its whole effect is on the native object's state.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Empty();
		/// <summary>
		/// Both lists cross as single BSTRs, and pGPDataType goes as an interface pointer. Any
		/// splitting of the strings, any pairing of values with names and any conversion through
		/// the data type happen natively. Nothing here checks that the two strings agree in length
		/// or count.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void PopulateDomain([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string values, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Names, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pGPDataType);
		/// <summary>
		/// The reverse of the name-to-value lookup. pValue is passed as an interface pointer, and
		/// the matching label comes back as a managed string converted from a BSTR.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public extern virtual string FindName([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		/// <summary>
		/// The membership check returns an IGPMessage rather than a bool, so the caller must
		/// inspect the message object to learn the outcome.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
		/// <summary>
		/// Comes back typed as IClone. Casting it to another interface makes the wrapper issue a
		/// QueryInterface, which throws InvalidCastException if the native copy doesn't support
		/// that interface.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();
		/// <summary>
		/// Any object implementing IClone passes the managed type check. Whether src is really a
		/// compatible domain is checked only by the native code.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Assign([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
		/// <summary>
		/// With no MarshalAs on the return, the bool uses the COM interop default, VARIANT_BOOL,
		/// and is converted to a managed bool.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool IsEqual([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		/// <summary>
		/// other is passed as an interface pointer under the same bool marshaling as the equality
		/// check.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool IsIdentical([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		/// <summary>
		/// IXMLSerializeData is an esriSystem interface. The native object writes its state through
		/// the supplied data object during the call.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Serialize([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		/// <summary>
		/// Reads state back through the data object, so it must be handed data in the form produced
		/// by the matching Serialize.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Deserialize([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		/// <summary>
		/// This is the IPersist part of IPersistStream. The CLSID it returns is what a loader
		/// records beside the saved stream so it can recreate the same class before calling Load.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void GetClassID(out global::System.Guid pClassID);
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void IsDirty();
		/// <summary>
		/// Takes the esriSystem IStream, not System.Runtime.InteropServices.ComTypes.IStream, so a
		/// .NET ComTypes stream will not type-check here. Load reads from the stream's current
		/// position, so callers must position it where Save began writing.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Load([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
		/// <summary>
		/// fClearDirty is an int rather than a bool, following IPersistStream. A nonzero value asks
		/// the object to clear its dirty state after a successful save; zero leaves it unchanged.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Save([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [global::System.Runtime.InteropServices.In] int fClearDirty);
		/// <summary>
		/// Fills a _ULARGE_INTEGER with the upper bound, in bytes, that Save will need, per
		/// IPersistStream. Callers can use it to size a stream before saving.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void GetSizeMax(out global::ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
	}

	/// <summary>
	/// Wrapper whose only declared methods are the XML serialization pair. The Guid supplies the
	/// CLSID used when new creates the native object.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("6DF90B4F-A916-46B4-9C20-FEC253A68D90"), global::System.Runtime.InteropServices.TypeLibType(2), global::System.Runtime.InteropServices.ComImport, global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class GPCodedValueDomainPropertyClass : GPCodedValueDomainProperty, IGPCodedValueDomainProperty, ESRI.ArcGIS.esriSystem.IXMLSerialize
	{
		/// <summary>
		/// The data object is passed as an interface pointer, and the native object reads or writes
		/// through it only while the call runs.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Serialize([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Deserialize([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
	}

	/// <summary>
	/// Wrapper for a data type built from other data types. Member types are added as objects and
	/// removed by index. Its IGPDataType side creates and validates values, IGxFilterInfo supplies
	/// filter arrays, and IClone supports copying.
	/// </summary>
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None), global::System.Runtime.InteropServices.Guid("69E51B7D-0E6E-4EF6-8BE8-275EB9281E13"), global::System.Runtime.InteropServices.TypeLibType(2), global::System.Runtime.InteropServices.ComImport]
	public class GPCompositeDataTypeClass : GPCompositeDataType, ESRI.ArcGIS.Geodatabase.IGPDataType, IGPCompositeDataType, ESRI.ArcGIS.Geodatabase.IGxFilterInfo, ESRI.ArcGIS.esriSystem.IClone
	{
		/// <summary>
		/// These get_ methods are property getters, marked SpecialName. Each string result is a
		/// BSTR converted to a managed string.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public extern virtual string get_Name();
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public extern virtual string get_DisplayName();
		/// <summary>
		/// Returns an esriSystem UID object, not a System.Guid. Read the identifier through that
		/// object's own members.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual global::ESRI.ArcGIS.esriSystem.UID get_ControlCLSID();
		/// <summary>
		/// The full name comes back as an IName interface wrapper, not a string.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IName get_FullName();
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public extern virtual string get_HelpFile();
		/// <summary>
		/// A plain int read with no conversion. It pairs with the help file string from the
		/// neighboring getter.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		public extern virtual int get_HelpContext();
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public extern virtual string get_MetadataFile();
		/// <summary>
		/// text crosses as a BSTR. Parsing it and building the IGPValue are native, so a string
		/// that cannot become a value shows up as a failing call or through the returned object,
		/// depending on the native code.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geodatabase.IGPValue CreateValue([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string text);
		/// <summary>
		/// Returns an IGPMessage rather than throwing on a mismatch, so the caller must read the
		/// message to learn whether Type was accepted.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType Type);
		/// <summary>
		/// Domain is typed as IGPDomain, so the coded-value and composite domain wrappers declared
		/// here can both be passed. Value and Domain are both interface pointers, and the verdict
		/// comes back as an IGPMessage.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain Domain);
		/// <summary>
		/// pType is held through its interface pointer. The composite references native objects
		/// rather than managed copies.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void AddDataType([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pType);
		/// <summary>
		/// Removal is by index while addition is by object, so the caller must know the position a
		/// type holds. The int is not range-checked on the managed side.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void RemoveDataType([global::System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// Returns an esriSystem IArray wrapper. Its elements are COM objects that are read through
		/// that array's own members.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IArray get_OpenGxObjectFilters();
		/// <summary>
		/// Same array type as the open filters, kept as a separate collection used for saving.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IArray get_SaveGxObjectFilters();
		/// <summary>
		/// The composite's copy also comes back typed as IClone and must be cast, which causes a
		/// QueryInterface, to reach the data-type interfaces.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();
		/// <summary>
		/// src is checked only against IClone at compile time; the native object decides whether it
		/// can copy from it.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Assign([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
		/// <summary>
		/// The bool return uses VARIANT_BOOL marshaling, the same as the other IClone comparison.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool IsEqual([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool IsIdentical([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
	}

	/// <summary>
	/// Wrapper for a domain made of other domains. Domains are added as objects, then removed or
	/// replaced by index. It shares the clone, XML and stream persistence contracts of the
	/// coded-value domain, and it also exposes filter arrays.
	/// </summary>
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None), global::System.Runtime.InteropServices.Guid("F9AE1125-48EF-412D-AB8C-AD917F3D5F8E"), global::System.Runtime.InteropServices.TypeLibType(2), global::System.Runtime.InteropServices.ComImport]
	public class GPCompositeDomainClass : GPCompositeDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.Geodatabase.IGPDomain, IGPCompositeDomain, ESRI.ArcGIS.Geodatabase.IGxFilterInfo
	{
		/// <summary>
		/// The result is typed as IClone; cast it to IGPCompositeDomain or IGPDomain to work with
		/// the copy.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Assign([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool IsEqual([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool IsIdentical([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		/// <summary>
		/// The data object must stay valid for the whole call, since the native object writes
		/// through it before returning.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Serialize([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Deserialize([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		/// <summary>
		/// Supplies the CLSID a loader needs to recreate this composite before handing it the saved
		/// stream.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void GetClassID(out global::System.Guid pClassID);
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void IsDirty();
		/// <summary>
		/// Uses the esriSystem IStream type, the same as the coded-value domain, so a single stream
		/// object can be passed to both classes.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Load([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
		/// <summary>
		/// As with the coded-value domain, a nonzero fClearDirty asks the object to clear its dirty
		/// state after writing.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Save([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [global::System.Runtime.InteropServices.In] int fClearDirty);
		/// <summary>
		/// The size bound lets a caller allocate enough stream space before Save is called.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void GetSizeMax(out global::ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
		/// <summary>
		/// Membership is tested against the composite as a whole, and the verdict comes back as an
		/// IGPMessage for the caller to inspect.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
		/// <summary>
		/// pDomain is typed as IGPDomain, so a coded-value domain or another composite type-checks
		/// here.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void AddDomain([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain pDomain);
		/// <summary>
		/// Index is an int passed through unchecked; an invalid position is rejected, if at all, by
		/// the native code as a failing call.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void RemoveDomain([global::System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// Takes the position and the new domain in one call, so the caller does not have to pair a
		/// removal with an addition.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void ReplaceDomain([global::System.Runtime.InteropServices.In] int Index, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain pDomain);
		/// <summary>
		/// The filter array comes back as an esriSystem IArray wrapper around native objects.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IArray get_OpenGxObjectFilters();
		/// <summary>
		/// The save-side filters, returned as a separate array from the open-side filters.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall), global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IArray get_SaveGxObjectFilters();
	}
}
