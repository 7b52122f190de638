/*
 * Wraps a native COM coclass for a geoprocessing domain with the same members as the query table
 * fields domain but a different CLSID. Every member is an extern InternalCall stub forwarded by
 * the runtime to the native object, with strings marshaled as BSTRs and objects as interface
 * pointers. Cloning, XML serialization and stream persistence sit beside MemberOf and the
 * field-type, key-field and exclude-field editors.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// This CLSID is what distinguishes the class from the other domain wrappers, whose member
	/// lists match this one.
	/// </summary>
	[Guid("74F6B060-5EB6-4851-8FFD-8B188A845F37")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class GPQueryTableIDsDomainClass : GPQueryTableIDsDomain, IClone, IXMLSerialize, IPersistStream, IGPDomain, IGPFieldDomain, IGPQueryTableIDsDomain
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IClone Clone();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In] [MarshalAs(UnmanagedType.Interface)] IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] IClone other);

		/// <summary>
		/// Serialize and Deserialize work through an IXMLSerializeData object supplied by the
		/// caller. The wrapper holds no state of its own to write.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In] [MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In] [MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm);

		/// <summary>
		/// The stream is passed as an IStream interface pointer. fClearDirty is a 32-bit COM BOOL,
		/// where any nonzero value means true.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage MemberOf([In] [MarshalAs(UnmanagedType.Interface)] IGPValue Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddType([In] esriFieldType Type);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DeleteType([In] esriFieldType Type);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IArray MakeList([In] [MarshalAs(UnmanagedType.Interface)] IGPValue pValue);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetIndexFilter([In] bool filter, [In] bool Type);

		/// <summary>
		/// This is the getter of an indexed COM property shown as a method, marked SpecialName
		/// because C# has no named indexed properties.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_KeyField([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddKeyField([In] [MarshalAs(UnmanagedType.BStr)] string Name);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveKeyField([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_ExcludeField([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddExcludeField([In] [MarshalAs(UnmanagedType.BStr)] string Name);

		/// <summary>
		/// Removal takes an index rather than the name given to AddExcludeField, so the caller must
		/// know the entry's current position.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveExcludeField([In] int Index);
	}
}
