/*
 * Declares four COM-imported classes whose members have no managed bodies. Every member is extern,
 * so the runtime forwards each call to the native object identified by the class's Guid, and
 * creating one with new asks COM to create that CLSID. The marshaling attributes on parameters and
 * returns decide how strings and interface pointers cross the boundary. No managed state is held
 * here; whatever state exists lives in the native object. All four share the clone members, three
 * also share the XML and stream persistence members, and the last two add membership checks, with
 * the final class adding workspace-type edits and filter arrays.
 */
using System;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// Summary description for GPVariantClass.
	/// </summary>
	[Guid("5b82ff5e-3115-40e4-bac8-e62105ca2811")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPVariantClass : GPVariant, IGPVariant, IGPBoolean, IGPString, IGPDate, IGPDouble, IGPLong, ESRI.ArcGIS.Geodatabase.IGPValue, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
	{
		#region overrides
		/// <summary>
		/// The getter's result is marshaled as a COM interface pointer and wrapped on the managed
		/// side. There is no setter, so the data type can only be read through this property.
		/// </summary>
		public extern virtual ESRI.ArcGIS.Geodatabase.IGPDataType DataType{[return: MarshalAs(UnmanagedType.Interface)] get;}
     
		public extern virtual bool IsEmpty();
     
		public extern virtual void Empty();
     
		/// <summary>
		/// With BStr return marshaling, the native side allocates a BSTR that the marshaler copies
		/// into a managed string and then frees, so each call yields a fresh string.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetAsText();
     
		/// <summary>
		/// The text goes in as an [In] BSTR, so nothing the native side does to it flows back. The
		/// outcome returns as an IGPMessage interface pointer, not through the string.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In] [MarshalAs(UnmanagedType.BStr)] string text);
     
		/// <summary>
		/// Clone hands back an IClone interface pointer. Casting the wrapped result to another
		/// interface makes the runtime call QueryInterface on the native object, and the cast fails
		/// if that object does not support the interface.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();
     
		/// <summary>
		/// The source is passed [In] as an interface pointer, so the caller's reference is never
		/// replaced. Only the object it points to is read.
		/// </summary>
		public extern virtual void Assign([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
     
		public extern virtual bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
     
		public extern virtual bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
     
		/// <summary>
		/// Serialize and Deserialize take the same IXMLSerializeData pointer type. The [In] marker
		/// applies only to the pointer, not to whether data is written into or read from the object
		/// behind it.
		/// </summary>
		public extern virtual void Serialize([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
     
		public extern virtual void Deserialize([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
     
		/// <summary>
		/// Guid is a blittable struct, so the value filled in natively is copied straight into the
		/// caller's out variable.
		/// </summary>
		public extern virtual void GetClassID(out System.Guid pClassID);
     
		public extern virtual void IsDirty();
     
		public extern virtual void Load([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
     
		/// <summary>
		/// fClearDirty is a plain int, matching the four-byte BOOL that COM's IPersistStream.Save
		/// takes. Callers pass 0 or a nonzero value rather than a bool.
		/// </summary>
		public extern virtual void Save([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
     
		/// <summary>
		/// The size comes back through an out _ULARGE_INTEGER struct, the 64-bit unsigned form used
		/// by COM persistence, rather than as a managed ulong.
		/// </summary>
		public extern virtual void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
		#endregion
	}
	/// <summary>
	/// Summary description for GPVariantTypeClass.
	/// </summary>
	[Guid("099ddb6d-34d8-476a-b97f-8d41ea6d8602")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPVariantTypeClass : GPVariantType, ESRI.ArcGIS.Geodatabase.IGPDataType, IGPVariantType, ESRI.ArcGIS.esriSystem.IClone, IGPBooleanType, IGPDateType, IGPStringType, IGPDoubleType, IGPLongType
	{
		#region overrides
		/// <summary>
		/// The string properties here are read-only. Each read copies a BSTR into a new managed
		/// string, so repeated reads cross the COM boundary every time.
		/// </summary>
		public extern virtual string Name{[return: MarshalAs(UnmanagedType.BStr)] get;}

		public extern virtual string DisplayName{[return: MarshalAs(UnmanagedType.BStr)] get;}

        public extern virtual ESRI.ArcGIS.esriSystem.UID ControlCLSID{[return: MarshalAs(UnmanagedType.Interface)] get;}

        public extern virtual ESRI.ArcGIS.esriSystem.IName FullName{[return: MarshalAs(UnmanagedType.Interface)] get;}

        public extern virtual string HelpFile{[return: MarshalAs(UnmanagedType.BStr)] get;}

        /// <summary>
        /// HelpContext carries no MarshalAs and crosses as a plain 32-bit int.
        /// </summary>
        public extern virtual int HelpContext{get;}

        public extern virtual string MetadataFile{[return: MarshalAs(UnmanagedType.BStr)] get;}

        /// <summary>
        /// The text crosses as a BSTR, and the result is an IGPValue interface pointer. Each cast
        /// of the returned wrapper to another value interface performs a QueryInterface.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPValue CreateValue([In] [MarshalAs(UnmanagedType.BStr)] string text);

        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType Type);

        /// <summary>
        /// Both the value and the domain cross as interface pointers. Either domain class declared
        /// below can be passed as the domain, since both list IGPDomain.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value, [In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain Domain);

        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();

        public extern virtual void Assign([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

        public extern virtual bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

        public extern virtual bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		#endregion
	}
	/// <summary>
	/// Summary description for GPVirtualTableDomainClass.
	/// </summary>
	[Guid("be355340-b5a9-4432-b2f4-497a50e05115")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPVirtualTableDomainClass : GPVirtualTableDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.Geodatabase.IGPDomain, IGPVirtualTableDomain
	{
        #region overrides
        /// <summary>
        /// Each of these clone and persistence members is forwarded to the native object created
        /// from this class's Guid, exactly as in the first class.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();

        public extern virtual void  Assign([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

        public extern virtual bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        
        public extern virtual bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        
        public extern virtual void Serialize([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
        
        public extern virtual void Deserialize([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
        
        public extern virtual void GetClassID(out System.Guid pClassID);
        
        public extern virtual void IsDirty();
        
        public extern virtual void Load([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
        
        public extern virtual void Save([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
        
        public extern virtual void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

        /// <summary>
        /// MemberOf takes any IGPValue, including an instance of the first class, which lists that
        /// interface. It reports through a returned IGPMessage pointer.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
        #endregion
	}
	/// <summary>
	/// Summary description for GPWorkspaceDomainClass.
	/// </summary>
	[Guid("0238381e-083f-4d29-933d-09b46ecccf73")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPWorkspaceDomainClass : GPWorkspaceDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.Geodatabase.IGPDomain, IGPWorkspaceDomain, ESRI.ArcGIS.Geodatabase.IGxFilterInfo
	{
		#region overrides
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();
        
        public extern virtual void Assign([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
        
        public extern virtual bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        
        public extern virtual bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        
        public extern virtual void Serialize([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
        
        public extern virtual void Deserialize([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
        
        public extern virtual void GetClassID(out System.Guid pClassID);
        
        public extern virtual void IsDirty();
        
        public extern virtual void Load([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
        
        public extern virtual void Save([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
        
        public extern virtual void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
        
		[return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
        
        /// <summary>
        /// AddType and DeleteType take esriWorkspaceType by value. As an enum it crosses as its
        /// underlying integer, with no MarshalAs needed.
        /// </summary>
        public extern virtual void AddType([In] ESRI.ArcGIS.Geodatabase.esriWorkspaceType Type);
        
        public extern virtual void DeleteType([In] ESRI.ArcGIS.Geodatabase.esriWorkspaceType Type);
        
		/// <summary>
		/// The value goes in as an [In] interface pointer, and an IArray pointer comes back. That
		/// array is a COM object, so its elements are read through its own interface, not as a
		/// managed collection.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.esriSystem.IArray MakeList([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		#endregion

        /// <summary>
        /// Both getters are extern like the members above, even though they sit after the region.
        /// Each access returns an IArray interface pointer, and neither has a setter.
        /// </summary>
        public extern virtual ESRI.ArcGIS.esriSystem.IArray OpenGxObjectFilters{[return: MarshalAs(UnmanagedType.Interface)] get;}
        
        public extern virtual ESRI.ArcGIS.esriSystem.IArray SaveGxObjectFilters{[return: MarshalAs(UnmanagedType.Interface)] get;}
	}
}
