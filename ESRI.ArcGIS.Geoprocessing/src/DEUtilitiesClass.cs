/*
 * Exposes a native COM helper to .NET, identified by the CLSID in its Guid attribute. Because the
 * class is marked ComImport, creating it with new creates the native object, and every extern
 * member forwards to that object's implementation. The CLR marshals the arguments and turns a
 * failing HRESULT into an exception. The members move between catalog path strings, IDataElement,
 * IName, IGPValue, IDataset and ILayer objects. For example, a caller can build a data element
 * from a path and browse options, then open or name the dataset it refers to. The class has no
 * fields, so any state lives in the native object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// ClassInterfaceType.None means no class interface is exposed, so the object is reached
	/// through DEUtilities or IDEUtilities, and FCanCreate marks the coclass as creatable.
	/// </summary>
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("F0C2AA3E-B2F1-4208-9843-6A3C70A4680A")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class DEUtilitiesClass : DEUtilities, IDEUtilities
	{
		/// <summary>
		/// Returns nothing, so a failure shows up only as an exception raised from the HRESULT, and
		/// any effect is on the objects passed in.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AssignTinProperties([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.ITin pTin, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pDataElement);
		/// <summary>
		/// With COM interop the bool return is marshalled from a VARIANT_BOOL, and both arrays are
		/// passed as interface pointers.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqualArray([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray pObjects1, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray pObjects2);
		/// <summary>
		/// The catalog path crosses as a BSTR. The returned interface pointer is wrapped in a
		/// runtime callable wrapper that keeps a COM reference until it is released or collected.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IDataElement MakeDataElement([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDEBrowseOptions pBrowseOptions, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pDataType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IDataElement MakeDataElementFromNameObject([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IName Name);
		/// <summary>
		/// Declared void with only [In] interface arguments, so its only visible effect is on those
		/// objects.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ExpandDataElement([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pInDE, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDEBrowseOptions pBrowseOptions);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IDataset OpenDataset([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pDataElement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Carto.ILayer OpenLayerFromLocation([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IDataset OpenDatasetFromLocation([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pDataType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RefreshCatalog([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pSourceDataElement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Delete([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Rename([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pSourceGPValue, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pTargetGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Copy([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pSourceGPValue, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pTargetGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Exists([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue);
		/// <summary>
		/// Both strings are passed as BSTRs, and the bool result is converted from VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CompareWildCard([In, MarshalAs(UnmanagedType.BStr)] string wildCard, [In, MarshalAs(UnmanagedType.BStr)] string Data);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IName GetNameObject([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pDataElement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IName GetNameObjectFromLocation([In, MarshalAs(UnmanagedType.BStr)] string locationMoniker, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pDataType);
		/// <summary>
		/// The result comes back as a plain IUnknown object. The caller must cast it to the
		/// interface it needs, and a failed QueryInterface raises InvalidCastException.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object GetGxObjectFromLocation([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pDataType);
		/// <summary>
		/// pName is a ref BSTR without an In attribute, so the caller's string is sent in and
		/// replaced by whatever the native method writes back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ParseName([MarshalAs(UnmanagedType.BStr)] string catalogPath, [MarshalAs(UnmanagedType.BStr)] ref string pName);
		/// <summary>
		/// Uses the same in/out BSTR pattern as ParseName, with the result written into pContainer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ParseContainer([MarshalAs(UnmanagedType.BStr)] string catalogPath, [MarshalAs(UnmanagedType.BStr)] ref string pContainer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ReleaseInternals();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object GetGxObject([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pDataTlement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IArray GetGxObjects([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// Takes the same path and browse options as MakeDataElement but returns an IArray rather
		/// than a single element.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IArray MakeDataElements([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDEBrowseOptions pBrowseOptions);
	}
}
