/*
 * Wraps the COM raster layer value object whose CLSID is in the Guid attribute, and forwards every
 * member to it through runtime interop. One object plays several roles: it holds the layer's name
 * string and area of interest, exposes the geodataset's data element, extent and spatial
 * reference, acts as a geoprocessing value with text conversion and emptiness checks, and answers
 * Describe queries. It can also be copied and compared, and persisted either as XML through
 * IXMLSerialize or in binary form through IPersistStream.
 */
namespace ESRI.ArcGIS.Geoprocessing
{

	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	using ESRI.ArcGIS.esriSystem;
	using ESRI.ArcGIS.Geometry;
	using ESRI.ArcGIS.Geodatabase;
	using ESRI.ArcGIS.DataSourcesFile;

  
    /// <summary>
    /// Encapsulates a raster dataset.
    /// </summary>
	[
	ComImport()
	, Guid("89312279-B7E6-4787-BE93-9B25CD94D768")
	, ClassInterface(ClassInterfaceType.None)
	]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)] 
	public class GPRasterLayerClass : GPRasterLayer, IGPRasterLayer, IGPLayer, IDEGeoDataset, IGPValue, IGPDescribe, IClone, IXMLSerialize, IPersistStream
	{
		public virtual extern string NameString
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)] 
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		/// <summary>
		/// The area of interest can be set either as an IEnvelope here or as four coordinates
		/// through SetAOICoords.
		/// </summary>
		public virtual extern IEnvelope AreaOfInterest
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[return: MarshalAs(UnmanagedType.Interface)] 
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.Interface), In]
			set;
		}
		/// <summary>
		/// Takes the bounds as separate doubles, minimum corner first and maximum corner second,
		/// instead of an envelope object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetAOICoords([In] double xMin, [In] double yMin, [In] double xMax, [In] double yMax);
		public virtual extern IDataElement DataElement
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[return: MarshalAs(UnmanagedType.Interface)] 
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.Interface), In]
			set;
		}
		public virtual extern IEnvelope Extent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[return: MarshalAs(UnmanagedType.Interface)] 
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.Interface), In]
			set;
		}
		public virtual extern ISpatialReference SpatialReference
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[return: MarshalAs(UnmanagedType.Interface)] 
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.Interface), In]
			set;
		}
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
		/// <summary>
		/// Returns an IGPMessage describing the outcome of parsing the text, while GetAsText gives
		/// the text form back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IGPMessage SetAsText([MarshalAs(UnmanagedType.BStr), In] string text);
		/// <summary>
		/// The property value is returned as a COM VARIANT and marshalled to whatever managed type
		/// it holds, so callers must cast the result.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Struct)] 
		public virtual extern object Describe([MarshalAs(UnmanagedType.BStr), In] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IClone Clone();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([MarshalAs(UnmanagedType.Interface), In] IClone src);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([MarshalAs(UnmanagedType.Interface), In] IClone other);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([MarshalAs(UnmanagedType.Interface), In] IClone other);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([MarshalAs(UnmanagedType.Interface), In] IXMLSerializeData data);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([MarshalAs(UnmanagedType.Interface), In] IXMLSerializeData data);
		/// <summary>
		/// The IPersistStream members follow the COM persistence contract: Save writes the state to
		/// a stream, Load reads it back from a stream written that way, and GetSizeMax reports an
		/// upper bound on the bytes Save needs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([MarshalAs(UnmanagedType.Interface), In] IStream pstm);
		/// <summary>
		/// A nonzero fClearDirty asks the object to clear its dirty flag after saving, while zero
		/// leaves it set.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([MarshalAs(UnmanagedType.Interface), In] IStream pstm, [In] int fClearDirty);
		/// <summary>
		/// The size is an unsigned 64-bit byte count carried in a _ULARGE_INTEGER structure.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
	}

}
