/*
 * Wraps a COM class, named by the GUID on the class, that describes a data type through
 * IGPDataType and can be copied and compared through IClone. Every member is extern, and the
 * runtime forwards each call to the COM object. CreateValue turns text into an IGPValue, and the
 * two Validate methods report through IGPMessage on another data type or on a value checked
 * against a domain.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// ComImport with this Guid means `new GPXYDomainTypeClass()` creates the COM object for that
	/// CLSID. ClassInterfaceType.None limits callers to the interfaces listed.
	/// </summary>
	[Guid("2CE48D8A-83E0-47B4-A979-636C46DB9C4B")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPXYDomainTypeClass : GPXYDomainType, ESRI.ArcGIS.Geodatabase.IGPDataType, IGPXYDomainType, ESRI.ArcGIS.esriSystem.IClone
	{
		#region IGPDataType Members

		/// <summary>
		/// Name and DisplayName are two separate BSTR getters, and each is marshaled to a .NET
		/// string.
		/// </summary>
		public virtual extern string Name{[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;}

		public virtual extern string DisplayName{[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;}

		/// <summary>
		/// The result is an ArcObjects UID object rather than a System.Guid.
		/// </summary>
		public virtual extern ESRI.ArcGIS.esriSystem.UID ControlCLSID{[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get;}

		/// <summary>
		/// The interface pointer comes back typed only as IName.
		/// </summary>
		public virtual extern ESRI.ArcGIS.esriSystem.IName FullName{[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get;}

		public virtual extern string HelpFile{[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;}

		/// <summary>
		/// HelpContext is the only getter here that returns a plain int, so no marshaling attribute
		/// is needed.
		/// </summary>
		public virtual extern int HelpContext{[MethodImpl(MethodImplOptions.InternalCall)] get;}

		public virtual extern string MetadataFile{[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;}

		/// <summary>
		/// The text crosses as a BSTR. The value comes back typed only as IGPValue, so a caller
		/// needing domain members casts it to the specific interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPValue CreateValue([In, MarshalAs(UnmanagedType.BStr)] string text);

		/// <summary>
		/// The other data type is passed as an IGPDataType interface pointer, and the result is an
		/// IGPMessage instead of a bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType Type);

		/// <summary>
		/// Both the value and the domain cross as interface pointers, in that order, and the
		/// outcome is reported as an IGPMessage.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain Domain);

		#endregion

		#region IClone Members

		/// <summary>
		/// Clone returns IClone, so the copy has to be cast back to IGPDataType or IGPXYDomainType
		/// before use.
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
	}
}
