/*
 * Describes the native geoprocessing raster data type and exposes it to .NET through COM interop.
 * The CoClass attribute on the GPRasterDataType interface makes new GPRasterDataType() create
 * GPRasterDataTypeClass. It offers the same read-only descriptive properties, value creation,
 * validation and IClone members as the raster layer type. It implements only IGPRasterDataType,
 * IGPDataType and IClone. Each member is an extern stub forwarded to the native object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{
	[ComImport, CoClass(typeof(GPRasterDataTypeClass))]
	[Guid("1E0EAE49-76A6-48FC-8E6B-93A58E594C11")]
	public interface GPRasterDataType : IGPRasterDataType, IGPDataType, IClone
	{
	}

	/// <summary>
	/// As with the interface, this GUID is the CLSID through which COM creates the native object,
	/// so it has to match exactly.
	/// </summary>
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("1E0EAE49-76A6-48FC-8E6B-93A58E594C11")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPRasterDataTypeClass : GPRasterDataType, IGPRasterDataType, IGPDataType, IClone
	{
		public virtual extern string Name
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		public virtual extern string DisplayName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// ControlCLSID is a UID and FullName an IName, both returned as COM interfaces.
		/// </summary>
		public virtual extern UID ControlCLSID
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		public virtual extern IName FullName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		public virtual extern string HelpFile
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		public virtual extern int HelpContext
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		public virtual extern string MetadataFile
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// CreateValue passes the text as a BSTR and returns the new value as an IGPValue
		/// interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPValue CreateValue([In] [MarshalAs(UnmanagedType.BStr)] string text);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage ValidateDataType([In] [MarshalAs(UnmanagedType.Interface)] IGPDataType Type);

		/// <summary>
		/// ValidateDataType and ValidateValue report their results as IGPMessage objects built by
		/// native code.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage ValidateValue([In] [MarshalAs(UnmanagedType.Interface)] IGPValue Value, [In] [MarshalAs(UnmanagedType.Interface)] IGPDomain Domain);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IClone Clone();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In] [MarshalAs(UnmanagedType.Interface)] IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] IClone other);

		/// <summary>
		/// IsIdentical and IsEqual are separate IClone checks, and each returns a bool marshaled
		/// from the native result.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] IClone other);
	}
}
