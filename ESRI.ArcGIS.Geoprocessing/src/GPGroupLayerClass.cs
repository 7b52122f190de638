/*
 * Declares a COM-creatable wrapper for a geoprocessing group layer value. Each extern InternalCall
 * member is executed by the native object registered under the Guid, and no state lives on the
 * managed side. The object serves as a geoprocessing value with text conversion and emptiness
 * checks, and as a composite holding child IGPLayer objects that are added and removed by index.
 * It also acts as a geodataset data element with an extent and a spatial reference. An area of
 * interest can be set either as an envelope or from four coordinates, and the layer can be cloned,
 * described and persisted.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.Display;
using ESRI.ArcGIS.Carto;
using ESRI.ArcGIS.DataSourcesFile;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.Geoprocessing;
using ESRI.ArcGIS.GeoDatabaseDistributed;
using ESRI.ArcGIS.GISClient;
using ESRI.ArcGIS.Server;
using ESRI.ArcGIS.DataSourcesRaster;
using ESRI.ArcGIS.GeoAnalyst;
using ESRI.ArcGIS.DataSourcesNetCDF;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// Instance of this class represents Geoprocessing group layer. Use GP Layer namespace to get Geoprocessing group layer.
	/// </summary>
	[Guid("10957268-803e-4cb4-bd9c-c2b660b98bdf")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class GPGroupLayerClass : GPGroupLayer, ESRI.ArcGIS.Geodatabase.IGPValue, IGPGroupLayer, IGPCompositeLayer, ESRI.ArcGIS.Geodatabase.IGPDescribe, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.DataSourcesFile.IGPLayer, ESRI.ArcGIS.Geodatabase.IDEGeoDataset
	{
		#region IGPGroupLayer Read-write Properties

		/// <summary>
		/// User area of interest
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geometry.IEnvelope AreaOfInterest
		{
			// The envelope is passed as an interface pointer, so the native object receives a
			// reference to the caller's envelope rather than a managed copy.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.Interface)]
			set;
			// The envelope comes back as an interface pointer, or null if none has been set.
			[return: MarshalAs(UnmanagedType.Interface )]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		#endregion

		#region GPGroupLayer Read-write Properties

		#region IGPValue Read-write Properties

		/// <summary>
		/// Name of the object as a string.
		/// </summary>		
		public virtual extern string NameString
		{
			// The name is held natively. The setter marshals the string to a BSTR, and a null
			// string crosses as a null BSTR.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
			// Each read makes a new native call and yields a freshly copied managed string.
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		#endregion

		#region IGPDEGeoDataset Read-write Properties

		/// <summary>
		/// Data element of geographical dataset.
		/// </summary>		
		public virtual extern ESRI.ArcGIS.Geodatabase.IDataElement DataElement
		{
			// Replaces the data element through an interface pointer. Extent and SpatialReference
			// belong to the same geodataset description.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.Interface)]
			set;
			// Returns the data element currently held by the native object, as an interface
			// pointer.
			[return: MarshalAs(UnmanagedType.Interface )]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Extent of the dataset.
		/// </summary>		
		public virtual extern ESRI.ArcGIS.Geometry.IEnvelope Extent
		{
			// Sets the dataset extent by passing an IEnvelope interface pointer. This is separate
			// from AreaOfInterest, which has its own setter and SetAOICoords.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.Interface)]
			set;
			// Reads the extent back from the native object as an IEnvelope.
			[return: MarshalAs(UnmanagedType.Interface )]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// SpatialReference of the dataset
		/// </summary>		
		public virtual extern ESRI.ArcGIS.Geometry.ISpatialReference SpatialReference
		{
			// Assigns the spatial reference as an interface pointer. No conversion of the extent
			// or the area of interest is done on the managed side.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.Interface)]
			set;
			// Returns the spatial reference held natively, as an interface pointer.
			[return: MarshalAs(UnmanagedType.Interface )]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		#endregion

		#endregion

		#region GPGroupLayer Read-only Properties

		#region IGPValue Read-only Properties

		/// <summary>
		/// Data type of an object.
		/// </summary>			
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType
		{
			// Read-only, with no setter. The data type object describes this value's geoprocessing
			// type.
			[return: MarshalAs(UnmanagedType.Interface )]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		#endregion

		#endregion

		#region GPGroupLayer Methods
		#region IGPValue Methods

		/// <summary>
		/// Returns whether the value is empty, as decided by the native object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();

		/// <summary>
		/// Clears the value in the native object. IsEmpty can be used afterwards to check the
		/// result.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Empty();

		/// <summary>
		/// Returns the value's text form as a BSTR, copied into a managed string.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern string GetAsText();

		/// <summary>
		/// Parses text into the value and reports the outcome as an IGPMessage, so the caller reads
		/// the message to see whether the text was accepted.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface )]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In, MarshalAs(UnmanagedType.BStr)]string text);

		#endregion

		#region IGPGroupLayer Methods

		/// <summary>
		/// Takes the area-of-interest bounds as four doubles instead of an IEnvelope, passed by
		/// value in the order xMin, yMin, xMax, yMax.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetAOICoords([In]double xMin, [In]double yMin, [In]double xMax, [In]double yMax);

		#endregion

		#region IGPCompositeLayer Methods

		/// <summary>
		/// The child layer is passed as an IGPLayer interface pointer and stored by the native
		/// composite.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add([In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.DataSourcesFile.IGPLayer pGPLayer);

		/// <summary>
		/// Index is a 32-bit position in the native child list. How an out-of-range index is
		/// handled is decided by the native object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Remove([In]int Index);

		/// <summary>
		/// Removes all child layers at once instead of calling Remove for each index.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Clear();

		#endregion

		#region IGPDescribe Methods

		/// <summary>
		/// The property name goes in as a BSTR and the answer comes out as a VARIANT, so the
		/// managed result may be a string, a number, a COM object or null depending on the
		/// property.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern object Describe([In, MarshalAs(UnmanagedType.BStr)]string Name);

		#endregion

		#region IClone Methods

		/// <summary>
		/// The copy is typed as IClone. Cast it back to GPGroupLayerClass or to IGPGroupLayer
		/// before using its layer members.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface )]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		/// <summary>
		/// Overwrites this layer's state, including its children, with the state of src through its
		/// interface pointer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.esriSystem.IClone src);

		/// <summary>
		/// The comparison is done natively and returns a bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.esriSystem.IClone other);

		/// <summary>
		/// Also compared natively with a bool result. Use whichever of the two checks matches the
		/// equality the caller needs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.esriSystem.IClone other);

		#endregion

		#region IXMLSerialize Methods

		/// <summary>
		/// Writes the layer's properties into the caller-supplied XML serialization data.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		/// <summary>
		/// Restores the layer from XML data written by Serialize, replacing its current properties.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion

		#region IPersistStream Methods

		/// <summary>
		/// Returns the native CLSID, which lets a saved stream be matched to this class before Load
		/// is called.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		/// <summary>
		/// Declared without a return value, so a caller of this wrapper receives no dirty flag from
		/// it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		/// <summary>
		/// Reads the layer from the stream's current position, which must be where a matching Save
		/// started.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.esriSystem.IStream pstm);

		/// <summary>
		/// A nonzero fClearDirty resets the dirty flag once the layer is written, and zero leaves
		/// the flag as it was.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface )]ESRI.ArcGIS.esriSystem.IStream pstm, [In]int fClearDirty);

		/// <summary>
		/// Reports an upper bound in bytes for Save's output through the ULARGE_INTEGER out
		/// parameter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);

		#endregion
		#endregion
	}
}
