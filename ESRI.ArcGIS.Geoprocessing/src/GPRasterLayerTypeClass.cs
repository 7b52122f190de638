/*
 * Wraps the COM class that defines the raster layer data type, identified by the CLSID in its Guid
 * attribute, and forwards each member to that object. Besides the data type members shared with
 * other geoprocessing types, it supplies through IGxFilterInfo the browse filters used when
 * choosing a raster to open or a place to save one. CreateValue turns text into a value of this
 * type, while ValidateDataType and ValidateValue check a type or value and report the outcome as
 * an IGPMessage. The IClone members duplicate and compare instances.
 */
namespace ESRI.ArcGIS.Geoprocessing
{

	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	using ESRI.ArcGIS.esriSystem;
	using ESRI.ArcGIS.Geoprocessing;
	using ESRI.ArcGIS.Geodatabase;
	using ESRI.ArcGIS.DataSourcesFile;

	[
	ComImport()
	, Guid("31C46933-B2CF-4226-A708-B798DA44EA51")
	, ClassInterface(ClassInterfaceType.None)
	]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)] 
	public class GPRasterLayerTypeClass : GPRasterLayerType, IGPRasterLayerType, IGPLayerType, IDEGeoDatasetType, IGxFilterInfo, IGPDataType, IClone
	{
		/// <summary>
		/// Returns the filters as an IArray of COM objects; the open and save lists are separate
		/// properties.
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
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IGPValue CreateValue([MarshalAs(UnmanagedType.BStr), In] string text);
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IGPMessage ValidateDataType([MarshalAs(UnmanagedType.Interface), In] IGPDataType Type);
		/// <summary>
		/// Both the value and the domain are passed as COM interface pointers, and the outcome is
		/// returned as a message object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IGPMessage ValidateValue([MarshalAs(UnmanagedType.Interface), In] IGPValue Value, [MarshalAs(UnmanagedType.Interface), In] IGPDomain Domain);
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IClone Clone();
		/// <summary>
		/// Assign copies the state of src into this existing object, whereas Clone returns a new
		/// one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([MarshalAs(UnmanagedType.Interface), In] IClone src);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([MarshalAs(UnmanagedType.Interface), In] IClone other);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([MarshalAs(UnmanagedType.Interface), In] IClone other);
	}

}
