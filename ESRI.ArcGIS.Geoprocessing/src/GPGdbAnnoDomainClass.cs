/*
 * Declares a COM-creatable wrapper for the geoprocessing annotation domain described in the
 * summary. Every member is an extern InternalCall carried out by the native class registered under
 * the Guid. The domain judges candidate values through MemberOf, can be copied and compared
 * through IClone, and can be persisted to a stream or to XML. It also hands out arrays of catalog
 * filter objects for open and save dialogs.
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
	/// Instance of this class represents Geoprocessing geodatabase anno class members domain. Use GP Domain namespace to get Geoprocessing geodatabase anno class members domain.
	/// </summary>
	[Guid("07db9832-c818-41d3-86d7-138f84b0a33f")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class GPGdbAnnoDomainClass : GPGdbAnnoDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.Geodatabase.IGPDomain, IGPAnnoDomain, ESRI.ArcGIS.Geodatabase.IGxFilterInfo
	{
		#region GPGdbAnnoDomain Methods
		#region IClone Methods

		/// <summary>
		/// Returns the copy typed as IClone. Cast it to GPGdbAnnoDomainClass or to another
		/// implemented interface to use it as a domain.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		/// <summary>
		/// Overwrites this object's state with the state of src, which is marshalled as an
		/// interface pointer to the native object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IClone src);

		/// <summary>
		/// The comparison runs inside the native object, and its result crosses back as a bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IClone other);

		/// <summary>
		/// Like IsEqual, decided natively with a bool result. Pick whichever of the two comparisons
		/// matches the kind of equality the caller needs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IClone other);

		#endregion

		#region IXMLSerialize Methods

		/// <summary>
		/// Writes the domain's settings into the XML serialization data supplied by the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		/// <summary>
		/// Replaces the domain's current settings with those read from XML data that Serialize
		/// produced.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion

		#region IPersistStream Methods

		/// <summary>
		/// Writes the native CLSID into pClassID, so a saved stream can be matched to this class
		/// before Load is called.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		/// <summary>
		/// Reads from the stream's current position, which must be where a matching Save started
		/// writing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IStream pstm);

		/// <summary>
		/// Nonzero fClearDirty resets the dirty flag after writing, and zero keeps it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IStream pstm, [In]int fClearDirty);

		/// <summary>
		/// Upper bound in bytes that Save would need, returned in a ULARGE_INTEGER struct.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);

		#endregion

		#region IGPDomain Methods

		/// <summary>
		/// Tests Value against the domain and returns the outcome as an IGPMessage rather than a
		/// bool, so the caller must inspect the message to learn whether the value was accepted.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.Geodatabase.IGPValue Value);

		#endregion
		#endregion

		#region GPAnnoDomain Read-only Properties

		#region IGxFilterInfo Read-only Properties

		/// <summary>
		/// Array of IGxObjectFilter this object wants to be opened.
		/// </summary>			
		public virtual extern ESRI.ArcGIS.esriSystem.IArray OpenGxObjectFilters
		{
			// Read-only, with no setter. The array is built by the native object, and each element
			// is an IGxObjectFilter for opening.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Array of IGxObjectFilter this object wants to be saved as.
		/// </summary>			
		public virtual extern ESRI.ArcGIS.esriSystem.IArray SaveGxObjectFilters
		{
			// Also getter-only. It returns the IGxObjectFilter array offered when saving.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		#endregion

		#endregion
	}
}
