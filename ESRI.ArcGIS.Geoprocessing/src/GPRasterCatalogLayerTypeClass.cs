/*
 * Exposes a native geoprocessing data type for raster catalog layers to .NET through COM interop.
 * The interface GPRasterCatalogLayerType has a CoClass attribute, so writing new
 * GPRasterCatalogLayerType() creates GPRasterCatalogLayerTypeClass, which carries the same GUID.
 * Every member is an extern InternalCall stub, so no logic runs in managed code. The runtime
 * forwards each call to the native object, marshaling strings as BSTRs and objects as COM
 * interfaces. One object combines the type's description, value creation, validation, Gx browsing
 * filters and cloning.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.DataSourcesFile;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// The shared GUID, together with the CoClass attribute, is what ties instantiation of this
	/// interface to the class below.
	/// </summary>
	[ComImport, CoClass(typeof(GPRasterCatalogLayerTypeClass))]
	[Guid("30A6D32F-F02E-4107-896C-BDA10F67BA35")]
	public interface GPRasterCatalogLayerType : IGPRasterCatalogLayerType, IGPLayerType, IDEGeoDatasetType, IGPTableViewType, IGxFilterInfo, IGPDataType, IClone
	{
	}

	/// <summary>
	/// ClassInterfaceType.None stops a class interface from being generated, so COM reaches the
	/// object only through the interfaces listed. FCanCreate marks the class as creatable.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("30A6D32F-F02E-4107-896C-BDA10F67BA35")]
	public class GPRasterCatalogLayerTypeClass : GPRasterCatalogLayerType, IGPRasterCatalogLayerType, IGPLayerType, IDEGeoDatasetType, IGPTableViewType, IGxFilterInfo, IGPDataType, IClone
	{
		/// <summary>
		/// The open and save filter lists are returned as COM IArray interfaces, and the native
		/// object decides their contents.
		/// </summary>
		public virtual extern IArray OpenGxObjectFilters
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		public virtual extern IArray SaveGxObjectFilters
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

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
		/// ControlCLSID comes back as a UID object and FullName as an IName, both passed across as
		/// COM interfaces rather than copied into managed types.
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
		/// CreateValue takes the text as a BSTR. Both validation methods return their result as an
		/// IGPMessage interface from the native call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPValue CreateValue([In] [MarshalAs(UnmanagedType.BStr)] string text);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage ValidateDataType([In] [MarshalAs(UnmanagedType.Interface)] IGPDataType Type);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage ValidateValue([In] [MarshalAs(UnmanagedType.Interface)] IGPValue Value, [In] [MarshalAs(UnmanagedType.Interface)] IGPDomain Domain);

		/// <summary>
		/// Clone, Assign, IsEqual and IsIdentical make up the IClone group. What counts as equal or
		/// identical is decided by the native object, and the bool results are marshaled from the
		/// COM return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IClone Clone();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In] [MarshalAs(UnmanagedType.Interface)] IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] IClone other);
	}
}
