/*
 * Wraps the COM record set value whose CLSID appears in the Guid attribute, forwarding every
 * member to it through runtime interop. It serves as a geoprocessing value that can be emptied,
 * tested for emptiness and converted to and from text, and it can be cloned and compared through
 * IClone. Its state can be saved and restored either in binary form with the IPersistStream
 * members or as XML with Serialize and Deserialize.
 */
namespace ESRI.ArcGIS.Geoprocessing
{

	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	using ESRI.ArcGIS.esriSystem;
	using ESRI.ArcGIS.Geoprocessing;
	using ESRI.ArcGIS.Geodatabase;

	/// <summary>
	/// Describes a feature class or table as an input
	/// </summary>
	[
	ComImport()
	, Guid("38DB67C2-EBC1-461A-8729-011BB7DBAF0C")
	, TypeLibType(TypeLibTypeFlags.FCanCreate)
	, ClassInterface(ClassInterfaceType.None)
	]
	public class GPRecordSetClass : GPRecordSet, IGPValue, IGPRecordSet, IClone, IPersistStream, IXMLSerialize
	{
		/// <summary>
		/// The data type object describes what kind of value this is and has only a getter here.
		/// </summary>
		public virtual extern IGPDataType DataType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[return: MarshalAs(UnmanagedType.Interface)] 
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Empty();
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.BStr)] 
		public virtual extern string GetAsText();
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IGPMessage SetAsText([MarshalAs(UnmanagedType.BStr), In] string text);
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IClone Clone();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([MarshalAs(UnmanagedType.Interface), In] IClone src);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([MarshalAs(UnmanagedType.Interface), In] IClone other);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([MarshalAs(UnmanagedType.Interface), In] IClone other);
		/// <summary>
		/// GetClassID reports the CLSID through an out parameter, so whoever reads a saved stream
		/// knows which class to create before calling Load.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([MarshalAs(UnmanagedType.Interface), In] IStream pstm);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([MarshalAs(UnmanagedType.Interface), In] IStream pstm, [In] int fClearDirty);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
		/// <summary>
		/// Serialize writes the state into the XML data object and Deserialize reads it back from
		/// one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([MarshalAs(UnmanagedType.Interface), In] IXMLSerializeData data);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([MarshalAs(UnmanagedType.Interface), In] IXMLSerializeData data);
	}

}
