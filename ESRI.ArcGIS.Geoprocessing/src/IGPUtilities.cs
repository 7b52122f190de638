/*
 * Declares the managed view of an unmanaged COM interface for geoprocessing utilities, with no
 * managed logic of its own. A caller obtains a COM object elsewhere and casts it to this type, and
 * each call goes straight to a native vtable slot. Arguments cross the boundary as interface
 * pointers, untyped IUnknown objects, BSTR strings, doubles, ints, bools and one enum. Results
 * come back as the marshalled return value or through out parameters. The members cover validating
 * parameter values, building names, data elements and datasets from catalog path strings, tracking
 * map layers and table views, and decoding values into tables, layers or rasters.
 */
using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.Carto;
using ESRI.ArcGIS.DataSourcesFile;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// The Guid is the IID the runtime passes to QueryInterface when an object is cast to this
	/// interface. InterfaceIsIUnknown means no IDispatch slots come first, so each member binds to
	/// a native slot by its position in this list. Adding, removing or reordering members shifts
	/// every later slot and makes calls land on the wrong native method.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[Guid("32F06B8F-A395-4F4E-B24F-52BBEF06A036")]
	public interface IGPUtilities
	{
		/// <summary>
		/// No member uses PreserveSig, so the runtime checks each call's HRESULT and throws an
		/// exception on failure, and the declared return type is the native trailing retval
		/// parameter. bool parameters marshal by default as 4-byte Win32 BOOLs.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPMessages InternalValidate([In, MarshalAs(UnmanagedType.Interface)] IArray pParameters,[In, MarshalAs(UnmanagedType.Interface)] IArray pParamValues,[In] bool updateValues,[In] bool honorDerivedFlag,[In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr);
		/// <summary>
		/// This method has no return value, so it reports back to the caller only through the
		/// objects passed in, such as pMessage, or through an exception raised from a failed
		/// HRESULT.
		/// </summary>
		void InternalValidateValue([In, MarshalAs(UnmanagedType.Interface)] IGPParameter pParameter,[In, MarshalAs(UnmanagedType.IUnknown)] object pValue,[In] bool updateValue,[In] bool honorDerivedFlag,[In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr,[In, MarshalAs(UnmanagedType.Interface)] IGPMessage pMessage);
		/// <summary>
		/// Index is passed by value as a 32-bit int together with the messages collection it refers
		/// to.
		/// </summary>
		bool IsBadMessage([In, MarshalAs(UnmanagedType.Interface)] IGPMessages pMessages,[In] int Index);
		/// <summary>
		/// Each string parameter is marshalled as a BSTR that the runtime allocates for the call
		/// and frees afterwards, and a null string becomes a null BSTR.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPValue GenerateDefaultOutputValue([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr,[In, MarshalAs(UnmanagedType.BStr)] string functionname,[In, MarshalAs(UnmanagedType.Interface)] IGPParameter pOutputParam,[In, MarshalAs(UnmanagedType.Interface)] IGPValue pInputValue,[In, MarshalAs(UnmanagedType.BStr)] string extension,[In] int outputFileBaseLimit);
		void QualifyOutputDataElement([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// The runtime turns a returned BSTR into a managed string and frees the native copy, so
		/// callers get an ordinary string.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		string QualifyOutputCatalogPath([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetUnQualifiedCatalogPath([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// This method differs from CreateDataElement further down only in its third argument,
		/// which is a browse options object here and an optional workspace string there.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		IDataElement MakeDataElement([In, MarshalAs(UnmanagedType.BStr)] string catalogPath,[In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType,[In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pExpandOptions);
		[return: MarshalAs(UnmanagedType.Interface)]
		IDataElement MakeDataElementFromNameObject([In, MarshalAs(UnmanagedType.Interface)] IName Name);
		/// <summary>
		/// This method returns nothing, so callers see its effect only through the passed pInDE or
		/// an exception.
		/// </summary>
		void ExpandDataElement([In, MarshalAs(UnmanagedType.Interface)] IDataElement pInDE,[In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pExpandOptions);
		[return: MarshalAs(UnmanagedType.Interface)]
		IDataElement CreateDataElement([In, MarshalAs(UnmanagedType.BStr)] string catalogPath,[In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType,[In, MarshalAs(UnmanagedType.BStr)] string optionalWorkspace);
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPValue CreateFeatureLayer([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// The Open*FromString methods from here to FeatureLayer each take one catalog path string
		/// and return a different typed interface, wrapped in a runtime callable wrapper.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		IRasterDataset OpenRasterDatasetFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		IFeatureClass OpenFeatureClassFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		ITable OpenTableFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		IRasterLayer OpenRasterLayerFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		IFeatureLayer OpenFeatureLayerFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// The Create*Name methods from here to CreateTableName return an IName for the path, not
		/// an opened dataset object.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		IName CreateFeatureClassName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		IName CreateRasterDatasetName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		IName CreateRasterCatalogName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		IName CreateTableName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		IDataset OpenDataset([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[return: MarshalAs(UnmanagedType.Interface)]
		IDataset OpenDatasetFromLocation([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// pUnkRenderer is typed only as IUnknown, so any COM object or null can be passed, and no
		/// interface check happens on the managed side.
		/// </summary>
		void AddToMap([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue,[In, MarshalAs(UnmanagedType.BStr)] string Name,[In] bool temporary,[In, MarshalAs(UnmanagedType.IUnknown)] object pUnkRenderer);
		void RefreshCatalog([In, MarshalAs(UnmanagedType.Interface)] IDataElement pSourceDataElement);
		void ExportFeatureClass([In, MarshalAs(UnmanagedType.Interface)] IDataElement pSourceDataElement,[In, MarshalAs(UnmanagedType.Interface)] IDataElement pTargetDataElement);
		void Delete([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue);
		void Rename([In, MarshalAs(UnmanagedType.Interface)] IGPValue pSourceGPValue,[In, MarshalAs(UnmanagedType.Interface)] IGPValue pTargetGPValue);
		void Copy([In, MarshalAs(UnmanagedType.Interface)] IGPValue pSourceGPValue,[In, MarshalAs(UnmanagedType.Interface)] IGPValue pTargetGPValue);
		bool Exists([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue);
		bool CompareWildCard([In, MarshalAs(UnmanagedType.BStr)] string wildCard,[In, MarshalAs(UnmanagedType.BStr)] string Data);
		[return: MarshalAs(UnmanagedType.Interface)]
		IName GetNameObject([In, MarshalAs(UnmanagedType.Interface)] IDataElement pDataElement);
		[return: MarshalAs(UnmanagedType.Interface)]
		IName GetNameObjectFromLocation([In, MarshalAs(UnmanagedType.BStr)] string locationMoniker);
		/// <summary>
		/// The result is typed only as IUnknown. When a caller casts it to a specific interface,
		/// the runtime runs QueryInterface and throws InvalidCastException if the object does not
		/// support that interface.
		/// </summary>
		[return: MarshalAs(UnmanagedType.IUnknown)]
		object GetGxObjectFromLocation([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		bool FieldExists([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue,[In, MarshalAs(UnmanagedType.Interface)] IField pField);
		[return: MarshalAs(UnmanagedType.Interface)]
		IField FindField([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue,[In, MarshalAs(UnmanagedType.BStr)] string Name);
		[return: MarshalAs(UnmanagedType.Interface)]
		IEnumLayer GetMapLayers();
		[return: MarshalAs(UnmanagedType.Interface)]
		ILayer FindMapLayer([In, MarshalAs(UnmanagedType.BStr)] string Name);
		/// <summary>
		/// This method returns two results: the IGPLayer as the return value, and the matching
		/// ILayer written through the out parameter.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPLayer FindMapLayer2([In, MarshalAs(UnmanagedType.BStr)] string Name,[MarshalAs(UnmanagedType.Interface)] out ILayer ppLayer);
		[return: MarshalAs(UnmanagedType.Interface)]
		IEnumGPValue GetGPLayers();
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPLayer MakeGPLayer([In, MarshalAs(UnmanagedType.BStr)] string catalogPath,[In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType);
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPEnvironment GetEnvironment([In, MarshalAs(UnmanagedType.Interface)] IArray pEnvironments,[In, MarshalAs(UnmanagedType.BStr)] string Name);
		void AddInternalLayer([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		void AddInternalLayer2([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer,[In, MarshalAs(UnmanagedType.Interface)] IGPLayer pGPLayer);
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPLayer MakeGPLayerFromLayer([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		[return: MarshalAs(UnmanagedType.Interface)]
		IName CreateParentFromCatalogPath([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPValue UnpackGPValue([In, MarshalAs(UnmanagedType.IUnknown)] object pInput);
		/// <summary>
		/// The Decode methods through DecodeTableView return their results through out parameters,
		/// which the native side writes. Callers pass uninitialised variables, and
		/// DecodeFeatureLayer and DecodeTableView also hand back a query filter.
		/// </summary>
		void DecodeRasterLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue,[MarshalAs(UnmanagedType.Interface)] out IRasterDataset ppRD);
		void DecodeFeatureLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue,[MarshalAs(UnmanagedType.Interface)] out IFeatureClass ppFC,[MarshalAs(UnmanagedType.Interface)] out IQueryFilter ppQF);
		void DecodeTableView([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue,[MarshalAs(UnmanagedType.Interface)] out ITable ppTable,[MarshalAs(UnmanagedType.Interface)] out IQueryFilter ppQF);
		[return: MarshalAs(UnmanagedType.Interface)]
		ILayer DecodeLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[return: MarshalAs(UnmanagedType.Interface)]
		IStandaloneTable DecodeStandaloneTable([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[return: MarshalAs(UnmanagedType.Interface)]
		IDETable DecodeDETable([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// This method takes no arguments and returns nothing.
		/// </summary>
		void ReleaseInternals();
		[return: MarshalAs(UnmanagedType.Interface)]
		IEnumTable GetMapTables();
		[return: MarshalAs(UnmanagedType.Interface)]
		ITable FindMapTable([In, MarshalAs(UnmanagedType.BStr)] string Name);
		/// <summary>
		/// This mirrors FindMapLayer2 for tables, returning the table view and giving the ITable
		/// through the out parameter.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPTableView FindMapTable2([In, MarshalAs(UnmanagedType.BStr)] string Name,[MarshalAs(UnmanagedType.Interface)] out ITable ppTable);
		[return: MarshalAs(UnmanagedType.Interface)]
		IEnumGPValue GetGPTableViews();
		bool IsGPTableView([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPTableView MakeGPTableView([In, MarshalAs(UnmanagedType.BStr)] string catalogPath,[In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType);
		/// <summary>
		/// The single-argument and "2" forms of AddInternalTable match the layer pair above, where
		/// the second form also takes the GP wrapper object.
		/// </summary>
		void AddInternalTable([In, MarshalAs(UnmanagedType.Interface)] ITable pTable);
		void AddInternalTable2([In, MarshalAs(UnmanagedType.Interface)] ITable pTable,[In, MarshalAs(UnmanagedType.Interface)] IGPTableView pGPTableView);
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPTableView MakeGPTableViewFromTable([In, MarshalAs(UnmanagedType.Interface)] ITable pTable);
		[return: MarshalAs(UnmanagedType.Interface)]
		IFields GetFields([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		bool CanAddToMap();
		/// <summary>
		/// Out parameters bind by position, not by name, so all ten must stay in this exact order
		/// and type to match the native signature. Here one extent object and six M and Z values
		/// come back alongside the spatial reference.
		/// </summary>
		void GenerateSpRef([In, MarshalAs(UnmanagedType.Interface)] IArray pInputTables,[In, MarshalAs(UnmanagedType.Interface)] ITable pOverlayTable,[In] double growExtentBy,[MarshalAs(UnmanagedType.Interface)] out ISpatialReference ppSpRef,[MarshalAs(UnmanagedType.Interface)] out IEnvelope ppExtent,out bool pHasMs,out double pMMin,out double pMMax,out bool pHasZs,out double pZMin,out double pZMax);
		/// <summary>
		/// The three spatialIndex doubles are passed by value in the order given, and pUnk is
		/// untyped, so the native side decides which interface it needs from it.
		/// </summary>
		void SetGridIndex([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr,[In, MarshalAs(UnmanagedType.Interface)] IArray pInputTables,[In] double spatialIndex1,[In] double spatialIndex2,[In] double spatialIndex3,[In, MarshalAs(UnmanagedType.IUnknown)] object pUnk,[In, MarshalAs(UnmanagedType.Interface)] IGeometryDef pGeometryDef);
		bool IsDatasetType([In, MarshalAs(UnmanagedType.IUnknown)] object pUnknown);
		void RemoveFromMap([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue,[In, MarshalAs(UnmanagedType.BStr)] string Name);
		bool IsDerived([In, MarshalAs(UnmanagedType.IUnknown)] object pInput);
		void RefreshView();
		void PackGPValue([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue,[In, MarshalAs(UnmanagedType.IUnknown)] object pInput);
		/// <summary>
		/// The direction enum marshals as its underlying integer value, so the managed and native
		/// enum values must stay the same.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPValue CreateParameterValue([In, MarshalAs(UnmanagedType.BStr)] string text,[In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType,[In] esriGPParameterDirection Direction);
		/// <summary>
		/// Both bools marshal as 4-byte BOOLs, and checkDerived is passed alongside the value being
		/// checked.
		/// </summary>
		bool ValidateExists([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue,[In] bool checkDerived);
		[return: MarshalAs(UnmanagedType.IUnknown)]
		object GetGxObject([In, MarshalAs(UnmanagedType.Interface)] IDataElement pDataElement);
		[return: MarshalAs(UnmanagedType.Interface)]
		IArray GetGxObjects([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[return: MarshalAs(UnmanagedType.Interface)]
		IArray MakeDataElements([In, MarshalAs(UnmanagedType.BStr)] string catalogPath,[In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pBrowseOptions);
		[return: MarshalAs(UnmanagedType.Interface)]
		IEnumGPValue GetGPMapData();
		[return: MarshalAs(UnmanagedType.Interface)]
		IGPValue MakeGPValueFromObject([In, MarshalAs(UnmanagedType.IUnknown)] object pUnk);
		void RemoveInternalValues();
		void RemoveInternalLayer([In, MarshalAs(UnmanagedType.BStr)] string Name);
		void RemoveInternalTable([In, MarshalAs(UnmanagedType.BStr)] string Name);
		[return: MarshalAs(UnmanagedType.Interface)]
		IRaster DecodeRaster([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// pWkspFDS is passed as untyped IUnknown, while the M and Z bounds are passed as four
		/// separate doubles in min and max pairs.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		ISpatialReference GetGPSpRefEnv([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr,[In, MarshalAs(UnmanagedType.Interface)] ISpatialReference pSrcSpRef,[In, MarshalAs(UnmanagedType.Interface)] IEnvelope pNewExtent,[In] double newMMin,[In] double newMMax,[In] double newZMin,[In] double newZMax,[In, MarshalAs(UnmanagedType.IUnknown)] object pWkspFDS);
		/// <summary>
		/// These Ex forms take the layer or table object itself, where RemoveInternalLayer and
		/// RemoveInternalTable take a name string. As the last slots, any member added after them
		/// works only if the native interface has a matching slot in the same place.
		/// </summary>
		void RemoveInternalLayerEx([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		void RemoveInternalTableEx([In, MarshalAs(UnmanagedType.Interface)] ITable pTable);
	}
}
