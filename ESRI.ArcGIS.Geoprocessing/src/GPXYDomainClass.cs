/*
 * Exposes a COM class, identified by the GUID on the class, as a .NET type with no managed method
 * bodies: the runtime forwards each extern InternalCall member to the matching interface on the
 * underlying COM object. One object instance serves every listed interface. IGPValue covers
 * emptiness and text form, IGPXYDomain covers the X/Y range, false origin and units, IClone covers
 * copying and comparison, and IXMLSerialize and IPersistStream cover persistence.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// ComImport with this Guid means `new GPXYDomainClass()` asks COM to create the object for
	/// that CLSID. ClassInterfaceType.None means no class interface is generated, so calls go
	/// through the interfaces listed here.
	/// </summary>
	[Guid("9776287B-3D47-4DB7-801C-D679D7AA6872")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPXYDomainClass : GPXYDomain, ESRI.ArcGIS.Geodatabase.IGPValue, IGPXYDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
	{
		#region IGPValue Members

		/// <summary>
		/// The getter's interface pointer is wrapped in a runtime callable wrapper typed as
		/// IGPDataType.
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType{[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get;}

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Empty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsText();

		/// <summary>
		/// The text crosses as a BSTR, and the outcome comes back as an IGPMessage interface rather
		/// than as a flag.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In, MarshalAs(UnmanagedType.BStr)] string text);

		#endregion

		#region IGPXYDomain Members

		/// <summary>
		/// Arguments pair each axis's minimum with its maximum rather than giving corner points.
		/// For example, a domain from (0, 10) to (100, 200) is passed as 0, 100, 10, 200.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetDomain([In] double XMin, [In] double XMax, [In] double YMin, [In] double YMax);

		/// <summary>
		/// The out parameters use the same XMin, XMax, YMin, YMax order as SetDomain, and the COM
		/// call assigns them, so callers need not initialise them.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetDomain(out double XMin, out double XMax, out double YMin, out double YMax);

		/// <summary>
		/// Takes the false X, false Y and the XY units as three plain doubles passed by value, in
		/// that order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetFalseOriginAndUnits([In] double falseX, [In] double falseY, [In] double xyUnits);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetFalseOriginAndUnits(out double falseX, out double falseY, out double xyUnits);

		/// <summary>
		/// The spatial reference crosses as a COM interface pointer, so any object implementing
		/// ISpatialReference can be supplied.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetDomainFromSpatialReference([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pSpRef);

		/// <summary>
		/// An alternative to SetDomain that takes the range from an IEnvelope interface pointer
		/// instead of four numbers.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetDomainFromExtent([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.IEnvelope pExtent);

		/// <summary>
		/// The returned envelope is typed as IEnvelope only, and further geometry interfaces must
		/// be obtained by casting.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geometry.IEnvelope GetExtent();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geometry.ISpatialReference GetSpatialReference();

		#endregion

		#region IClone Members

		/// <summary>
		/// Clone is typed as IClone, so callers cast the result to IGPXYDomain or IGPValue to use
		/// it as a domain.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		/// <summary>
		/// The source object is passed as an IClone interface pointer, so any IClone implementer
		/// can be handed in.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

		#endregion

		#region IXMLSerialize Members

		/// <summary>
		/// The caller supplies the IXMLSerializeData object, and Serialize and Deserialize both
		/// work against it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion

		#region IPersist Members

		/// <summary>
		/// This is the standard COM IPersist call, which reports the object's CLSID through the out
		/// Guid.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out System.Guid pClassID);

		#endregion

		#region IPersistStream Members

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);

		/// <summary>
		/// Under the IPersistStream contract, a nonzero fClearDirty asks the object to clear its
		/// dirty state after writing to pstm, while zero leaves that state unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);

		/// <summary>
		/// Under the IPersistStream contract, the unsigned 64-bit size reported here is the most
		/// bytes Save would write.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion
	}
}
