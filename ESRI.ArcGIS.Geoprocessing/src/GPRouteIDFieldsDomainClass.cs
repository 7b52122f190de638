/*
 * Declares a managed wrapper for a COM class. Because the class is marked ComImport with a Guid,
 * constructing it with new asks COM to create that object. Each extern method marked InternalCall
 * has no managed body, and the runtime forwards the call to the COM object. The class declares no
 * fields, so any state lives in the COM object. Its members cover cloning, XML serialization,
 * stream persistence, domain membership, field-type filtering, and two name lists, key fields and
 * exclude fields, each with an add, a remove by index and an indexed getter.
 */
using System;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// The Guid is the CLSID used when the wrapper is created. Changing it would bind the wrapper
	/// to a different COM class, or make creation fail. Because of ClassInterfaceType.None, no
	/// class interface is generated, so callers reach these members through the listed interfaces.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("4A4F70B0-913C-4A82-A33F-E190FFA409EA")]
	public class GPRouteIDFieldsDomainClass : GPRouteIDFieldsDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.Geodatabase.IGPDomain, ESRI.ArcGIS.Geoprocessing.IGPFieldDomain, ESRI.ArcGIS.Geoprocessing.IGPRouteIDFieldsDomain
	{
		#region "IClone Members"
		
		/// <summary>
		/// The copy comes back typed as IClone. Cast it to this class or to another listed
		/// interface before using domain members on it.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();
		
		/// <summary>
		/// src is marshaled in only, as an interface pointer. What state the COM object takes over
		/// from src is decided on the COM side.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		#endregion

		#region "IXMLSerialize Members"
		
		/// <summary>
		/// Serialize and Deserialize work as a pair through IXMLSerializeData: what one writes, the
		/// other must read back.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		#endregion

		#region "IPersistStream Members"
		
		/// <summary>
		/// Writes the persisted class identifier into pClassID. Under IPersistStream, a loader uses
		/// it to create the right class before calling Load.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
		
		/// <summary>
		/// fClearDirty is a COM BOOL carried as an int. Nonzero asks the object to clear its dirty
		/// state after writing, and zero leaves that state unchanged.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
		
		/// <summary>
		/// Reports, as an unsigned 64-bit structure, the largest number of bytes Save may write, so
		/// a caller can size the stream first.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
		#endregion

		#region "IGPDomain Members"
		
		/// <summary>
		/// The result is an IGPMessage describing Value against this domain, not a plain boolean,
		/// so callers must read the message to learn the outcome.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
		#endregion

		#region "IGPFieldDomain Members"
		
		/// <summary>
		/// AddType and DeleteType edit which esriFieldType values the domain works with. Each call
		/// forwards a single enum value.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void AddType([In] ESRI.ArcGIS.Geodatabase.esriFieldType Type);
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void DeleteType([In] ESRI.ArcGIS.Geodatabase.esriFieldType Type);
		
		/// <summary>
		/// Builds an IArray from pValue on the COM side.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IArray MakeList([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		
		/// <summary>
		/// Both flags are forwarded unchanged as booleans.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void SetIndexFilter([In] bool filter, [In] bool Type);
		#endregion

		#region "IGPRouteIDFieldsDomain Members"
		
		/// <summary>
		/// AddKeyField takes a name, while this getter and RemoveKeyField take an int Index into
		/// the same key-field list. If the COM object fails a call for an index, the runtime raises
		/// that failure as an exception.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_KeyField([In] int Index);
		
		/// <summary>
		/// Name is marshaled as a BSTR.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void AddKeyField([In, MarshalAs(UnmanagedType.BStr)] string Name);
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void RemoveKeyField([In] int Index);
		
		/// <summary>
		/// The exclude-field list works like the key-field list: names go in through
		/// AddExcludeField, and entries are read and removed by Index.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_ExcludeField([In] int Index);
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void AddExcludeField([In, MarshalAs(UnmanagedType.BStr)] string Name);
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void RemoveExcludeField([In] int Index);
		#endregion
	}
}
