/*
 * Declares a managed COM wrapper for a geoprocessing function name object. The Guid and ComImport
 * attributes make `new GPFunctionNameClass()` create the registered native class. Every member is
 * an extern InternalCall, so the runtime forwards each call to that native object and the wrapper
 * holds no state of its own. Strings cross the boundary as BSTRs, and the factory and the opened
 * object cross as IUnknown pointers. The name can be persisted either to a COM stream through Load
 * and Save or to XML through Serialize and Deserialize.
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
	/// Instance of this class represents Geoprocessing function name object. Use GP Function namespace to get Geoprocessing function name object.
	/// </summary>
	[Guid("9a332f42-377f-4213-954b-b68cc8b9ce46")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class GPFunctionNameClass : GPFunctionName, ESRI.ArcGIS.esriSystem.IName, ESRI.ArcGIS.Geodatabase.IGPName, IGPFunctionName, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.esriSystem.IXMLSerialize
	{
		#region GPFunctionName Read-write Properties

		/// <summary>
		/// Name string of the function object, with no managed backing field: both accessors go
		/// straight to the native object.
		/// </summary>
		public virtual extern string NameString
		{
			// The .NET string is marshalled to a COM BSTR, and a null string crosses as a null
			// BSTR.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
			// Each get is a fresh call into the native object, and the returned BSTR is copied
			// into a new managed string.
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		#endregion

		#region IGPName Methods

		/// <summary>
		/// Returns the object the name refers to.
		/// </summary>			
		[return: MarshalAs(UnmanagedType.IUnknown )]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern object Open();

		#endregion

		#region IName Read-write Properties

		/// <summary>
		/// Same pattern as NameString: a string property held entirely by the native object, read
		/// and written through BSTR marshalling.
		/// </summary>
		public virtual extern string Name
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Displayable name without delimiters.
		/// </summary>			
		public virtual extern string DisplayName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Free-text description, stored only on the native side and exchanged as a BSTR in both
		/// directions.
		/// </summary>
		public virtual extern string Description
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Category string, also exchanged as a BSTR and kept only in the native object.
		/// </summary>
		public virtual extern string Category
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Name factory that creates this name object.If the resulting name object comes from a factory, it must remember its factory.
		/// </summary>			
		public virtual extern object Factory
		{
			// The factory is passed as a raw IUnknown, so any COM object is accepted here without
			// a type check on the managed side.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.IUnknown)]
			set;
			// Returned as an object wrapping IUnknown. Casting it to a specific factory interface
			// triggers a QueryInterface.
			[return: MarshalAs(UnmanagedType.IUnknown)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		#endregion

		#region IPersistStream Methods

		/// <summary>
		/// Writes the native object's COM class id into pClassID, so whoever reads a saved stream
		/// knows which class to create before calling Load.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		/// <summary>
		/// Reads state from the stream's current position, so the stream must be positioned where a
		/// matching Save began writing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IStream pstm);

		/// <summary>
		/// fClearDirty is a Win32 BOOL carried as an int. Nonzero asks the object to reset its
		/// dirty flag after writing, and zero leaves the flag unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IStream pstm, [In]int fClearDirty);

		/// <summary>
		/// Reports, through the ULARGE_INTEGER out struct, an upper bound in bytes for what Save
		/// would write, so a caller can size a stream in advance.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);

		#endregion

		#region IXMLSerialize Methods

		/// <summary>
		/// Writes the object's properties into the supplied XML serialization data. Deserialize
		/// expects data in this same layout.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		/// <summary>
		/// Restores properties from XML data produced by Serialize, overwriting the state currently
		/// held by the native object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion
	}
}
