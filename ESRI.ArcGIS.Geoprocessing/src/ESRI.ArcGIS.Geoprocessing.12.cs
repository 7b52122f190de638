#pragma warning disable 1591

namespace ESRI.ArcGIS.Geoprocessing
{

	/// <summary>
	/// ComImport with InterfaceIsIUnknown gives this type no IDispatch path. Each managed member
	/// maps to the vtable slot set by its declaration order in this interface, counted after the
	/// three IUnknown methods. Inserting, deleting or reordering any member shifts every later slot
	/// and sends calls to the wrong native function. The Guid must match the native interface
	/// identifier, because casting a COM object to this type queries for that identifier and throws
	/// InvalidCastException when it is not supported.
	/// </summary>
	[System.Runtime.InteropServices.ComImportAttribute]
	[System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
	[System.Runtime.InteropServices.GuidAttribute("D57E3B9B-5481-4F28-9F31-F0B8756B53B9")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation)]
	public interface IGPUtilities2 : IGPUtilities
	{
		/// <summary>
		/// Both arrays cross as interface pointers, not as copies. updateValues and
		/// honorDerivedFlag marshal as VARIANT_BOOL, the COM interop default for bool in interface
		/// methods. PreserveSig is not set, so a failing HRESULT from the native side surfaces as a
		/// COMException instead of a return code, and the returned message object arrives as a
		/// wrapper that may be null.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IGPMessages InternalValidate([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray pParameters, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray pParamValues, [System.Runtime.InteropServices.In] bool updateValues, [System.Runtime.InteropServices.In] bool honorDerivedFlag, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPEnvironmentManager pEnvMgr);
		/// <summary>
		/// pValue is typed as IUnknown, so any COM-visible object can be passed as a plain object
		/// and the marshaler hands over its IUnknown pointer. The method returns nothing, so any
		/// outcome can show only as a change to the objects passed in, such as pMessage, or as a
		/// COMException.
		/// </summary>
		void InternalValidateValue([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPParameter pParameter, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pValue, [System.Runtime.InteropServices.In] bool updateValue, [System.Runtime.InteropServices.In] bool honorDerivedFlag, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPEnvironmentManager pEnvMgr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPMessage pMessage);
		/// <summary>
		/// Index is a signed 32-bit value with no managed range check; an index outside pMessages
		/// is handled, or rejected with an exception, entirely by the native side.
		/// </summary>
		bool IsBadMessage([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPMessages pMessages, [System.Runtime.InteropServices.In] int Index);
		/// <summary>
		/// functionname and extension are copied into BSTRs for the duration of the call and freed
		/// afterwards; a null string goes across as a null BSTR. outputFileBaseLimit is a signed
		/// 32-bit integer passed by value with no managed range check, so its limits are whatever
		/// the native implementation enforces.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IGPValue GenerateDefaultOutputValue([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPEnvironmentManager pEnvMgr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string functionname, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPParameter pOutputParam, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pInputValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string extension, [System.Runtime.InteropServices.In] int outputFileBaseLimit);
		/// <summary>
		/// With a void return and a single argument, the only visible channel for a result is the
		/// pValue object itself, which the caller still references after the call.
		/// </summary>
		void QualifyOutputDataElement([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		/// <summary>
		/// The input string is copied into a BSTR; the returned BSTR is converted into a new
		/// managed string and freed by the marshaler, so the caller has nothing to release.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		string QualifyOutputCatalogPath([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// Takes a value object rather than a path string but returns its text the same way: a BSTR
		/// converted into a new managed string and freed by the marshaler.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		string GetUnQualifiedCatalogPath([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		/// <summary>
		/// The DispId matters only to late-bound IDispatch callers. Calls made through this
		/// interface reach the getter and setter by vtable slot, in the order they are declared
		/// here.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610678279)]
		string Workspace
		{
			// The getter's BSTR result becomes a fresh managed string on each read, so two reads
			// give two separate string instances.
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
			// In marks the new value as input only; the marshaler builds a BSTR copy for the
			// setter call and frees it when the call returns.
			[param: System.Runtime.InteropServices.In]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// No setter is declared, so managed code can read Catalog but never assign it through this
		/// interface.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610678281)]
		object Catalog
		{
			// The result is returned as a raw IUnknown typed as object. Callers cast it to a
			// specific interface, which triggers QueryInterface and throws InvalidCastException if
			// the native object does not support that interface.
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
			get;
		}
		
		/// <summary>
		/// Read and written as a VARIANT_BOOL through two separate vtable slots, getter first.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610678282)]
		bool RefreshCatalogParent
		{
			get;
			[param: System.Runtime.InteropServices.In]
			set;
		}
		
		/// <summary>
		/// All three arguments are passed as interface pointers and the result comes back as a
		/// wrapper. A failing HRESULT, for example from a path the native side cannot resolve,
		/// raises a COMException rather than returning null.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IDataElement MakeDataElement([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pDataType, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDEBrowseOptions pExpandOptions);
		/// <summary>
		/// Starts from an IName object instead of a path string; the returned data element is
		/// wrapped the same way as the MakeDataElement result.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IDataElement MakeDataElementFromNameObject([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IName Name);
		/// <summary>
		/// Returns nothing, so any expansion can appear only as changes to the pInDE object the
		/// caller already holds. pExpandOptions is passed by interface pointer alongside it.
		/// </summary>
		void ExpandDataElement([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pInDE, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDEBrowseOptions pExpandOptions);
		/// <summary>
		/// optionalWorkspace is a BSTR like catalogPath. Passing null sends a null BSTR, and
		/// whether that is accepted is decided by the native side.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IDataElement CreateDataElement([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pDataType, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string optionalWorkspace);
		/// <summary>
		/// Turns one catalog path string into a value object. The native result pointer is wrapped
		/// as an IGPValue; a null pointer returned with success arrives as null.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IGPValue CreateFeatureLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// This group of From-String openers each takes a single catalog path BSTR and returns one
		/// typed interface: raster dataset, feature class, table, raster layer or feature layer.
		/// Each returned wrapper holds a COM reference until it is collected or passed to
		/// Marshal.ReleaseComObject, which matters when many datasets are opened in a loop.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IRasterDataset OpenRasterDatasetFromString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IFeatureClass OpenFeatureClassFromString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.ITable OpenTableFromString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.IRasterLayer OpenRasterLayerFromString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.IFeatureLayer OpenFeatureLayerFromString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// This group of Create-Name calls each maps a catalog path to an IName of a different
		/// kind: feature class, raster dataset, raster catalog or table. No dataset object is
		/// returned, only the name object describing it.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IName CreateFeatureClassName([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IName CreateRasterDatasetName([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IName CreateRasterCatalogName([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IName CreateTableName([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// Opens from a value object, while OpenDatasetFromLocation opens from a path string. Both
		/// return the generic IDataset, so callers cast the result to a more specific interface
		/// when they need one.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IDataset OpenDataset([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IDataset OpenDatasetFromLocation([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// pUnkRenderer is typed as IUnknown, so any COM object or null can be passed. temporary
		/// marshals as VARIANT_BOOL. AddToMapEx at the end of the interface takes the same
		/// arguments plus Visible and occupies a separate slot.
		/// </summary>
		void AddToMap([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.In] bool temporary, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pUnkRenderer);
		/// <summary>
		/// Returns nothing; the data element argument is the only input and any effect is on native
		/// state.
		/// </summary>
		void RefreshCatalog([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pSourceDataElement);
		/// <summary>
		/// Source and target are both data elements passed positionally, so swapping them still
		/// compiles but reverses the direction of the export.
		/// </summary>
		void ExportFeatureClass([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pSourceDataElement, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pTargetDataElement);
		/// <summary>
		/// Delete, Rename and Copy return nothing. Failure can only surface as a COMException
		/// raised from the HRESULT, so callers wanting to continue after an error need a try/catch.
		/// </summary>
		void Delete([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue);
		/// <summary>
		/// Rename and Copy take source first and target second; both are IGPValue, so the compiler
		/// cannot catch the two being swapped.
		/// </summary>
		void Rename([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pSourceGPValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pTargetGPValue);
		void Copy([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pSourceGPValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pTargetGPValue);
		/// <summary>
		/// The bool result crosses as VARIANT_BOOL. The check is made by the native side from the
		/// value object alone.
		/// </summary>
		bool Exists([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue);
		/// <summary>
		/// The pattern comes first and the data second. Both are strings, so swapping them compiles
		/// silently but changes which string is treated as the pattern.
		/// </summary>
		bool CompareWildCard([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string wildCard, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Data);
		/// <summary>
		/// Derives a name object from an existing data element; GetNameObjectFromLocation does the
		/// same from a location string.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IName GetNameObject([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pDataElement);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IName GetNameObjectFromLocation([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string locationMoniker);
		/// <summary>
		/// Returns a bare IUnknown as object, so the caller must cast it to a concrete interface
		/// before using it.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
		object GetGxObjectFromLocation([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// Both arguments are interface pointers; the bool result is read back from a VARIANT_BOOL.
		/// </summary>
		bool FieldExists([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IField pField);
		/// <summary>
		/// The field name crosses as a BSTR, and the match is made on the native side. A null
		/// pointer returned with success arrives as a null IField.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IField FindField([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		/// <summary>
		/// Returns an enumerator wrapper over layers; iteration uses the enumerator's own methods,
		/// not foreach, because no IEnumerable is declared on it.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.IEnumLayer GetMapLayers();
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.ILayer FindMapLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		/// <summary>
		/// Two results come back from one call: the IGPLayer as the return value and an ILayer
		/// through the out parameter. The marshaler wraps whatever pointer the native side writes,
		/// and if the call throws, ppLayer must not be relied on.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.DataSourcesFile.IGPLayer FindMapLayer2([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ESRI.ArcGIS.Carto.ILayer ppLayer);
		/// <summary>
		/// Returns an enumerator of value objects rather than of Carto layers, unlike GetMapLayers.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IEnumGPValue GetGPLayers();
		/// <summary>
		/// Builds a layer object from a path and a data type; the data type is passed by interface
		/// pointer and not copied.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.DataSourcesFile.IGPLayer MakeGPLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pDataType);
		/// <summary>
		/// Looks up one environment by its Name string inside the caller-supplied array; the array
		/// is passed by reference as a COM pointer.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geoprocessing.IGPEnvironment GetEnvironment([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray pEnvironments, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		/// <summary>
		/// Takes a layer only; AddInternalLayer2 sits in a separate slot and also takes the
		/// matching IGPLayer.
		/// </summary>
		void AddInternalLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Carto.ILayer pLayer);
		void AddInternalLayer2([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Carto.ILayer pLayer, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.DataSourcesFile.IGPLayer pGPLayer);
		/// <summary>
		/// Builds an IGPLayer from an existing Carto layer, the reverse of the path-based
		/// MakeGPLayer.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.DataSourcesFile.IGPLayer MakeGPLayerFromLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Carto.ILayer pLayer);
		/// <summary>
		/// Produces an IName from a catalog path string; the result is a fresh wrapper for each
		/// call.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IName CreateParentFromCatalogPath([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// pInput is accepted as any IUnknown, so passing a managed object that is not COM-visible
		/// fails at marshaling time.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IGPValue UnpackGPValue([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pInput);
		/// <summary>
		/// The raster dataset is delivered only through the out parameter; the method itself
		/// returns void.
		/// </summary>
		void DecodeRasterLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue, [System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ESRI.ArcGIS.Geodatabase.IRasterDataset ppRD);
		/// <summary>
		/// Two out pointers are filled in one call: the feature class and a query filter. Either
		/// may come back null, and both are wrapped independently.
		/// </summary>
		void DecodeFeatureLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue, [System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ESRI.ArcGIS.Geodatabase.IFeatureClass ppFC, [System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ESRI.ArcGIS.Geodatabase.IQueryFilter ppQF);
		/// <summary>
		/// Works like DecodeFeatureLayer but fills a table and a query filter instead of a feature
		/// class.
		/// </summary>
		void DecodeTableView([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue, [System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ESRI.ArcGIS.Geodatabase.ITable ppTable, [System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ESRI.ArcGIS.Geodatabase.IQueryFilter ppQF);
		/// <summary>
		/// The Decode calls that return values directly (layer, standalone table, DE table) each
		/// take one IGPValue and hand back one wrapper, with no out parameters.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.ILayer DecodeLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.IStandaloneTable DecodeStandaloneTable([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IDETable DecodeDETable([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		/// <summary>
		/// Takes no arguments, so it can act only on state already held by the native object.
		/// </summary>
		void ReleaseInternals();
		/// <summary>
		/// Returns a table enumerator, the table counterpart of GetMapLayers.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IEnumTable GetMapTables();
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.ITable FindMapTable([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		/// <summary>
		/// Like FindMapLayer2: the table view is the return value and the ITable arrives through
		/// the out pointer, which must not be relied on if the call throws.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geoprocessing.IGPTableView FindMapTable2([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ESRI.ArcGIS.Geodatabase.ITable ppTable);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IEnumGPValue GetGPTableViews();
		/// <summary>
		/// The bool result crosses as VARIANT_BOOL and is decided from the value object alone.
		/// </summary>
		bool IsGPTableView([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geoprocessing.IGPTableView MakeGPTableView([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pDataType);
		/// <summary>
		/// AddInternalTable takes a table only; AddInternalTable2 also takes the matching table
		/// view and sits in its own slot.
		/// </summary>
		void AddInternalTable([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.ITable pTable);
		void AddInternalTable2([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.ITable pTable, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPTableView pGPTableView);
		/// <summary>
		/// Builds a table view from an existing ITable, mirroring MakeGPLayerFromLayer for layers.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geoprocessing.IGPTableView MakeGPTableViewFromTable([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.ITable pTable);
		/// <summary>
		/// Returns the field collection for a value object; the IFields wrapper refers to the
		/// native collection and is not a managed copy.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IFields GetFields([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		/// <summary>
		/// Takes no arguments; the bool comes back as VARIANT_BOOL from native state alone.
		/// </summary>
		bool CanAddToMap();
		/// <summary>
		/// Two inputs and growExtentBy go in; eight results come out. These are the spatial
		/// reference, the extent, the M flag, the M minimum and maximum, the Z flag, and the Z
		/// minimum and maximum, in that order. The plain out bools marshal as VARIANT_BOOL pointers
		/// and the doubles as 8-byte values, so callers must declare all eight out variables even
		/// when they need only one.
		/// </summary>
		void GenerateSpRef([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray pInputTables, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.ITable pOverlayTable, [System.Runtime.InteropServices.In] double growExtentBy, [System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ESRI.ArcGIS.Geometry.ISpatialReference ppSpRef, [System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ESRI.ArcGIS.Geometry.IEnvelope ppExtent, out bool pHasMs, out double pMMin, out double pMMax, out bool pHasZs, out double pZMin, out double pZMax);
		/// <summary>
		/// The three spatial-index doubles are positional only. Swapping two of them compiles but
		/// passes each value into the other's place. pUnk and pGeometryDef are passed by pointer
		/// together with the environment manager.
		/// </summary>
		void SetGridIndex([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPEnvironmentManager pEnvMgr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray pInputTables, [System.Runtime.InteropServices.In] double spatialIndex1, [System.Runtime.InteropServices.In] double spatialIndex2, [System.Runtime.InteropServices.In] double spatialIndex3, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pUnk, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGeometryDef pGeometryDef);
		/// <summary>
		/// pUnknown and, in IsDerived, pInput are accepted as any IUnknown; the bool answer crosses
		/// as VARIANT_BOOL.
		/// </summary>
		bool IsDatasetType([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pUnknown);
		/// <summary>
		/// Takes both the value and a name string; RemoveFromMapEx near the end takes only the
		/// value and occupies a separate slot.
		/// </summary>
		void RemoveFromMap([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		bool IsDerived([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pInput);
		void RefreshView();
		/// <summary>
		/// Returns nothing; any packing result must appear on the passed objects. pInput is an
		/// untyped IUnknown like UnpackGPValue's argument.
		/// </summary>
		void PackGPValue([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pInput);
		/// <summary>
		/// Direction is an enum passed by value as its underlying integer, so a value cast from an
		/// out-of-range integer reaches the native side unchecked.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IGPValue CreateParameterValue([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string text, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType pDataType, [System.Runtime.InteropServices.In] ESRI.ArcGIS.Geoprocessing.esriGPParameterDirection Direction);
		/// <summary>
		/// checkDerived marshals as VARIANT_BOOL; the result is another VARIANT_BOOL read back from
		/// the native side.
		/// </summary>
		bool ValidateExists([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue, [System.Runtime.InteropServices.In] bool checkDerived);
		/// <summary>
		/// Returns an untyped IUnknown for a data element; GetGxObjects returns an IArray of such
		/// objects for a path.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
		object GetGxObject([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDataElement pDataElement);
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IArray GetGxObjects([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// Returns an IArray of data elements for a path; its items are read through the array's
		/// own interface.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IArray MakeDataElements([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDEBrowseOptions pBrowseOptions);
		/// <summary>
		/// Returns an enumerator of value objects from the map, next to GetGPLayers and
		/// GetGPTableViews, which each enumerate one kind.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IEnumGPValue GetGPMapData();
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IGPValue MakeGPValueFromObject([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pUnk);
		/// <summary>
		/// Removal calls come in two forms: by name string here and below, and by object through
		/// RemoveInternalLayerEx and RemoveInternalTableEx, each in its own slot.
		/// </summary>
		void RemoveInternalValues();
		void RemoveInternalLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		void RemoveInternalTable([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		/// <summary>
		/// Returns a raster wrapper for a value object, separate from DecodeRasterLayer, which
		/// delivers a raster dataset through an out pointer.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IRaster DecodeRaster([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		/// <summary>
		/// The four doubles go positionally as M minimum, M maximum, Z minimum, Z maximum; mixing
		/// up M and Z compiles silently. pWkspFDS is an untyped IUnknown.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geometry.ISpatialReference GetGPSpRefEnv([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPEnvironmentManager pEnvMgr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pSrcSpRef, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.IEnvelope pNewExtent, [System.Runtime.InteropServices.In] double newMMin, [System.Runtime.InteropServices.In] double newMMax, [System.Runtime.InteropServices.In] double newZMin, [System.Runtime.InteropServices.In] double newZMax, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pWkspFDS);
		/// <summary>
		/// Removes by object instead of by name, so no name lookup is involved on the managed side.
		/// </summary>
		void RemoveInternalLayerEx([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Carto.ILayer pLayer);
		void RemoveInternalTableEx([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.ITable pTable);
		/// <summary>
		/// Returns an untyped object for a value. Callers must cast it, and a failed QueryInterface
		/// throws InvalidCastException.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
		object Open([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
		/// <summary>
		/// The path and the layer are both inputs; the method returns nothing, so failures surface
		/// only as a COMException.
		/// </summary>
		void SaveLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string catalogPath, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Carto.ILayer pLayer);
		/// <summary>
		/// GetActiveView, GetMap and GetBasicMap take no arguments and return wrappers that may be
		/// null when the native side has none to give.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.IActiveView GetActiveView();
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.IMap GetMap();
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.IBasicMap GetBasicMap();
		/// <summary>
		/// A no-argument bool query answered from native state and returned as VARIANT_BOOL.
		/// </summary>
		bool InApplication();
		/// <summary>
		/// Takes the same renderer-as-IUnknown argument as AddToMap but returns the built layer
		/// instead of adding it.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Carto.ILayer MakeLayer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pUnkRenderer);
		/// <summary>
		/// Returns a status bar wrapper; it may be null if the native side has none.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.esriSystem.IStatusBar GetStatusBar();
		/// <summary>
		/// Start, abort and stop each receive the same IWorkspaceEdit pointer. The start call also
		/// takes bHasPrivateEditSession as a VARIANT_BOOL, and the stop call takes the operation
		/// label as a BSTR.
		/// </summary>
		void StartEditOperation([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IWorkspaceEdit pWorkspace, [System.Runtime.InteropServices.In] bool bHasPrivateEditSession);
		void AbortEditOperation([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IWorkspaceEdit pWorkspace);
		void StopEditOperation([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IWorkspaceEdit pWorkspace, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string operationLabel);
		/// <summary>
		/// iUnk is an untyped IUnknown. The domain, the two spatial references and the message
		/// object are passed by pointer, and the method returns void, so results appear on those
		/// objects.
		/// </summary>
		void GenerateGeographicTransformDomain([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object iUnk, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPCodedValueDomain pGTDomain, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pInSR, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pOutSR, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPMessages pMessages);
		/// <summary>
		/// ppGTs is ref: the caller's current pointer goes in, and whatever the native side writes
		/// back replaces the caller's variable. Another reference the caller keeps to the old
		/// wrapper still points at the old object.
		/// </summary>
		void GetGTOperationSet([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGTs, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pInSR, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pOutSR, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref ESRI.ArcGIS.Geometry.ICompositeGeoTransformation ppGTs);
		/// <summary>
		/// The envelope is returned and the extent kind arrives through envType, an enum marshaled
		/// as its underlying integer.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geometry.IEnvelope GetExtent([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue, out ESRI.ArcGIS.Geoprocessing.esriGPExtentEnum envType);
		/// <summary>
		/// Same as GetGPSpRefEnv but with pTgtSpRef inserted right after pSrcSpRef, which shifts
		/// every later argument by one; code ported between the two must be rewritten argument by
		/// argument.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geometry.ISpatialReference GetGPSpRefEnvEx([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPEnvironmentManager pEnvMgr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pSrcSpRef, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pTgtSpRef, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.IEnvelope pNewExtent, [System.Runtime.InteropServices.In] double newMMin, [System.Runtime.InteropServices.In] double newMMax, [System.Runtime.InteropServices.In] double newZMin, [System.Runtime.InteropServices.In] double newZMax, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pWkspFDS);
		/// <summary>
		/// Three strings are passed positionally as BSTRs, so their order must follow Alias,
		/// location, ToolboxName exactly.
		/// </summary>
		void CreateToolboxFromFactory([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Alias, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string location, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ToolboxName);
		/// <summary>
		/// Passes a map pointer to the native side; the managed caller keeps its own wrapper as
		/// well.
		/// </summary>
		void SetInternalMap([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Carto.IMap pMap);
		/// <summary>
		/// Returns a new managed string built from the native BSTR for the given value and name.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		string GetLayerName([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
		/// <summary>
		/// RemoveInternalData takes no arguments and acts only on native state.
		/// </summary>
		void RemoveInternalData();
		/// <summary>
		/// Returns the workspace wrapper; ClearInMemoryWorkspace below takes no arguments and acts
		/// on native state only.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		ESRI.ArcGIS.Geodatabase.IWorkspace GetInMemoryWorkspace();
		void ClearInMemoryWorkspace();
		/// <summary>
		/// Opens from a name string and returns an untyped IUnknown that must be cast before use.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
		object OpenFromString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameString);
		/// <summary>
		/// SetupEditSession takes an IClass, and CleanupEditSession takes only abort as a
		/// VARIANT_BOOL, so the workspace involved is known only to the native side.
		/// </summary>
		void SetupEditSession([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IClass pTable);
		void CleanupEditSession([System.Runtime.InteropServices.In] bool abort);
		void RemoveFromMapEx([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue);
		/// <summary>
		/// Like AddToMap, with one extra VARIANT_BOOL, Visible, at the end. It keeps its own vtable
		/// slot and must stay last, so no member is ever added before it.
		/// </summary>
		void AddToMapEx([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pGPValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.In] bool temporary, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object pUnkRenderer, [System.Runtime.InteropServices.In] bool Visible);
	}
}
