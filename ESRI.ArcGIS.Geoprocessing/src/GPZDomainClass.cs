/*
 * Exposes a COM class, named by the GUID on the class, as a .NET type whose extern members the
 * runtime forwards to the COM object. One instance serves IGPValue for emptiness and text form,
 * and IGPZDomain for the Z range, Z false origin and units. It also serves IClone for copying and
 * comparison, and IXMLSerialize and IPersistStream for persistence. The members mirror the X/Y
 * domain wrapper in this document but carry one axis, so each range is a single min and max pair.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// ComImport with this Guid makes `new GPZDomainClass()` create the COM object for that CLSID,
	/// and ClassInterfaceType.None exposes only the listed interfaces.
	/// </summary>
	[Guid("44F4FE86-8870-4375-A9C2-96AEBB9DE3BC")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPZDomainClass : GPZDomain, ESRI.ArcGIS.Geodatabase.IGPValue, IGPZDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
	{
		#region IGPValue Members

		/// <summary>
		/// Returns the value's data type as an interface pointer wrapped as IGPDataType.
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
		/// The text goes across as a BSTR, and the outcome comes back as an IGPMessage object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In, MarshalAs(UnmanagedType.BStr)] string text);

		#endregion

		#region IGPZDomain Members

		/// <summary>
		/// Arguments are the false Z origin first and then the Z units, both doubles passed by
		/// value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetZFalseOriginAndUnits([In] double falseZ, [In] double zUnits);

		/// <summary>
		/// The out parameters come back in the same order as SetZFalseOriginAndUnits, origin then
		/// units.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetZFalseOriginAndUnits(out double falseZ, out double zUnits);

		/// <summary>
		/// The out parameters return the minimum first, then the maximum. The COM call assigns
		/// both, so no initial values are needed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetZDomain(out double outZMin, out double outZMax);

		/// <summary>
		/// The minimum goes before the maximum. For example, a range from -100 to 500 is passed as
		/// -100, 500.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetZDomain([In] double inZMin, [In] double inZMax);

		/// <summary>
		/// An alternative to SetZDomain that takes the Z settings from an ISpatialReference
		/// interface pointer instead of two numbers.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetZDomainFromSpatialReference([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pSpRef);

		/// <summary>
		/// The returned object is typed only as ISpatialReference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geometry.ISpatialReference GetSpatialReference();

		#endregion

		#region IClone Members

		/// <summary>
		/// Clone returns IClone, so callers cast the copy to IGPZDomain or IGPValue before using
		/// it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

		#endregion

		#region IXMLSerialize Members

		/// <summary>
		/// The caller-supplied IXMLSerializeData object is the target of Serialize and the source
		/// of Deserialize.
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
		/// dirty state once it has written to pstm.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);

		/// <summary>
		/// Under the IPersistStream contract, the unsigned 64-bit count reported here is the upper
		/// bound on the bytes Save writes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion
	}
}
