/*
 * Exposes a native geoprocessing utility COM object to managed code through a class whose members
 * are all extern calls, so none of the behaviour runs in C#. The runtime forwards each call to the
 * COM object, and a failing HRESULT comes back as an exception rather than as a return value.
 * Arguments cross the boundary according to each parameter's MarshalAs rule: strings as BSTRs,
 * typed parameters as interface pointers of their declared type, and object parameters as raw
 * IUnknown pointers. Most operations are declared twice, once as a public virtual method and once
 * as an explicit IGPUtilities2 implementation, so the declaration that runs depends on the static
 * type of the reference used. The class declares no fields, so anything kept between calls lives
 * inside the COM object.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS;
using ESRI.ArcGIS.Geoprocessing;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.DataSourcesFile;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.Carto;
using ESRI.ArcGIS.Display;
using ESRI.ArcGIS.GISClient;
using ESRIGISServer = ESRI.ArcGIS.Server;
namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// ComImport together with the Guid below means that new GPUtilitiesClass() activates the COM
	/// class with that CLSID instead of running a managed constructor. FCanCreate records that the
	/// type library marks the class as creatable. ClassInterfaceType.None means no class interface
	/// is generated, so the object is reached only through the interfaces listed on the class.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	[Guid("59E42101-2F33-4B6D-8CEE-EED9D98D1957")]
  public class GPUtilitiesClass : GPUtilities, IGPUtilities, ESRI.ArcGIS.Geoprocessing.IGPUtilities2
  {
		/// <summary>
		/// Takes two IArray arguments, one named for parameters and one for their values, and
		/// returns whatever IGPMessages collection the COM object produces. Because the method is
		/// InternalCall on a ComImport type, a failed call throws, usually a COMException, and
		/// never returns a message collection. Callers read the messages only after a normal
		/// return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessages InternalValidate([In, MarshalAs(UnmanagedType.Interface)] IArray pParameters, [In, MarshalAs(UnmanagedType.Interface)] IArray pParamValues, [In] bool updateValues, [In] bool honorDerivedFlag, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr);
		/// <summary>
		/// Returns void, so the IGPMessage argument is the only typed output channel in the
		/// signature. The value to check travels as a raw IUnknown pointer, so the compiler cannot
		/// constrain what kind of object is passed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void InternalValidateValue([In, MarshalAs(UnmanagedType.Interface)] IGPParameter pParameter, [In, MarshalAs(UnmanagedType.IUnknown)] object pValue, [In] bool updateValue, [In] bool honorDerivedFlag, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] IGPMessage pMessage);
		/// <summary>
		/// Index is an unchecked 32-bit int, so any range check on it happens on the native side,
		/// and no managed bounds test exists here. The bool result is marshaled from the COM
		/// boolean return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsBadMessage([In, MarshalAs(UnmanagedType.Interface)] IGPMessages pMessages, [In] int Index);
		/// <summary>
		/// outputFileBaseLimit is passed by value with no managed validation, so zero or negative
		/// numbers reach the native code unchanged. functionname and extension both marshal as
		/// BSTRs, and swapping them still compiles because both are strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPValue GenerateDefaultOutputValue([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.BStr)] string functionname, [In, MarshalAs(UnmanagedType.Interface)] IGPParameter pOutputParam, [In, MarshalAs(UnmanagedType.Interface)] IGPValue pInputValue, [In, MarshalAs(UnmanagedType.BStr)] string extension, [In] int outputFileBaseLimit);
		/// <summary>
		/// Has a void return, so its only visible effect can be on the IGPValue argument or on
		/// native state. QualifyOutputCatalogPath below is the string-in, string-out form, and
		/// GetUnQualifiedCatalogPath goes from an IGPValue back to a path string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void QualifyOutputDataElement([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string QualifyOutputCatalogPath([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetUnQualifiedCatalogPath([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// Three ways to obtain an IDataElement follow. The first builds one from a path string, a
		/// data type and browse options. The second builds one from an IName. CreateDataElement
		/// builds one from a path, a data type and a workspace string. ExpandDataElement takes an
		/// existing element and the same IDEBrowseOptions type, and returns nothing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IDataElement MakeDataElement([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType, [In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pExpandOptions);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IDataElement MakeDataElementFromNameObject([In, MarshalAs(UnmanagedType.Interface)] IName Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ExpandDataElement([In, MarshalAs(UnmanagedType.Interface)] IDataElement pInDE, [In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pExpandOptions);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IDataElement CreateDataElement([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType, [In, MarshalAs(UnmanagedType.BStr)] string optionalWorkspace);
		/// <summary>
		/// Returns an IGPValue rather than a layer interface, unlike OpenFeatureLayerFromString
		/// further down, which returns IFeatureLayer for the same kind of path argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPValue CreateFeatureLayer([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// Each of the five Open...FromString methods takes only a BSTR path and returns a
		/// different interface type. Which interface comes back is decided by the method chosen,
		/// not by anything in the path string on the managed side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IRasterDataset OpenRasterDatasetFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IFeatureClass OpenFeatureClassFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ITable OpenTableFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IRasterLayer OpenRasterLayerFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IFeatureLayer OpenFeatureLayerFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// Four factories turn a path string into an IName. The result is the same type that
		/// MakeDataElementFromNameObject accepts, so the two can be chained without casting.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IName CreateFeatureClassName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IName CreateRasterDatasetName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IName CreateRasterCatalogName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IName CreateTableName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// OpenDataset starts from an IGPValue, while OpenDatasetFromLocation takes a path string.
		/// Both return IDataset, so the caller must cast the result to a more specific interface if
		/// it needs one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IDataset OpenDataset([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IDataset OpenDatasetFromLocation([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// pUnkRenderer is an object marshaled as IUnknown, so the managed signature accepts any
		/// COM object here. temporary is a plain bool passed by value. AddToMapEx at the end of the
		/// class adds a Visible flag after the renderer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void AddToMap([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In] bool temporary, [In, MarshalAs(UnmanagedType.IUnknown)] object pUnkRenderer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RefreshCatalog([In, MarshalAs(UnmanagedType.Interface)] IDataElement pSourceDataElement);
		/// <summary>
		/// Source comes before target, and both are IDataElement, so a swapped call compiles
		/// without complaint.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void ExportFeatureClass([In, MarshalAs(UnmanagedType.Interface)] IDataElement pSourceDataElement, [In, MarshalAs(UnmanagedType.Interface)] IDataElement pTargetDataElement);
		/// <summary>
		/// Delete, Rename, Copy and Exists all work on IGPValue. Rename and Copy take the source
		/// first and the target second, with identical types, so argument order is the only guard
		/// against reversing them.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Delete([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Rename([In, MarshalAs(UnmanagedType.Interface)] IGPValue pSourceGPValue, [In, MarshalAs(UnmanagedType.Interface)] IGPValue pTargetGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Copy([In, MarshalAs(UnmanagedType.Interface)] IGPValue pSourceGPValue, [In, MarshalAs(UnmanagedType.Interface)] IGPValue pTargetGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Exists([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue);
		/// <summary>
		/// The wildcard pattern comes first and the text to test second. Both are BSTR strings, so
		/// reversing them compiles and silently changes which one is treated as the pattern.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CompareWildCard([In, MarshalAs(UnmanagedType.BStr)] string wildCard, [In, MarshalAs(UnmanagedType.BStr)] string Data);
		/// <summary>
		/// Resolves an IName from an IDataElement. GetNameObjectFromLocation below does the same
		/// from a moniker string instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IName GetNameObject([In, MarshalAs(UnmanagedType.Interface)] IDataElement pDataElement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IName GetNameObjectFromLocation([In, MarshalAs(UnmanagedType.BStr)] string locationMoniker);
		/// <summary>
		/// The result is marshaled as a bare IUnknown and typed as object, so the caller has to
		/// cast it to whatever interface it expects. GetGxObject further down returns the same kind
		/// of object from an IDataElement.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object GetGxObjectFromLocation([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// FieldExists takes a full IField object, while FindField takes a name string and returns
		/// an IField. The returned IField has the same type FieldExists accepts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool FieldExists([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In, MarshalAs(UnmanagedType.Interface)] IField pField);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IField FindField([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In, MarshalAs(UnmanagedType.BStr)] string Name);
		/// <summary>
		/// The map-layer group follows. FindMapLayer returns an ILayer. FindMapLayer2 returns an
		/// IGPLayer and also writes an ILayer through its out parameter, so one call yields both
		/// forms.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IEnumLayer GetMapLayers();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ILayer FindMapLayer([In, MarshalAs(UnmanagedType.BStr)] string Name);
		/// <summary>
		/// As an out parameter, ppLayer needs no initial value from the caller. After a normal
		/// return, C# treats it as assigned to whatever the native side wrote.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPLayer FindMapLayer2([In, MarshalAs(UnmanagedType.BStr)] string Name, [MarshalAs(UnmanagedType.Interface)] out ILayer ppLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IEnumGPValue GetGPLayers();
		/// <summary>
		/// Builds an IGPLayer from a path and a data type. MakeGPLayerFromLayer below builds one
		/// from an existing ILayer instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPLayer MakeGPLayer([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType);
		/// <summary>
		/// Looks up an entry by name in an IArray the caller supplies. The array is an input, so
		/// the search covers only what the caller put in it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPEnvironment GetEnvironment([In, MarshalAs(UnmanagedType.Interface)] IArray pEnvironments, [In, MarshalAs(UnmanagedType.BStr)] string Name);
		/// <summary>
		/// AddInternalLayer takes only an ILayer. AddInternalLayer2 takes an ILayer and an IGPLayer
		/// together, the same pair FindMapLayer2 returns. Removal is done by name through
		/// RemoveInternalLayer, or by reference through RemoveInternalLayerEx.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddInternalLayer([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddInternalLayer2([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer, [In, MarshalAs(UnmanagedType.Interface)] IGPLayer pGPLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPLayer MakeGPLayerFromLayer([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IName CreateParentFromCatalogPath([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		/// <summary>
		/// UnpackGPValue goes from an IUnknown object to an IGPValue. PackGPValue, further down,
		/// takes an IGPValue and an IUnknown object in the opposite direction and returns void.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPValue UnpackGPValue([In, MarshalAs(UnmanagedType.IUnknown)] object pInput);
		/// <summary>
		/// Each Decode... method takes an IGPValue. DecodeRasterLayer returns its result only
		/// through an out parameter. DecodeFeatureLayer and DecodeTableView each write two out
		/// values: a data source and an IQueryFilter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DecodeRasterLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [MarshalAs(UnmanagedType.Interface)] out IRasterDataset ppRD);
		/// <summary>
		/// The caller receives an IFeatureClass and an IQueryFilter as separate out values. Code
		/// that reads only the feature class ignores the filter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DecodeFeatureLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [MarshalAs(UnmanagedType.Interface)] out IFeatureClass ppFC, [MarshalAs(UnmanagedType.Interface)] out IQueryFilter ppQF);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DecodeTableView([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [MarshalAs(UnmanagedType.Interface)] out ITable ppTable, [MarshalAs(UnmanagedType.Interface)] out IQueryFilter ppQF);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ILayer DecodeLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IStandaloneTable DecodeStandaloneTable([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IDETable DecodeDETable([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// Takes no arguments and returns nothing, so any effect is on state held inside the COM
		/// object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ReleaseInternals();
		/// <summary>
		/// The table group mirrors the layer group. FindMapTable2 returns an IGPTableView and
		/// writes an ITable through an out parameter. AddInternalTable2 takes that same ITable and
		/// IGPTableView pair. Removal is by name, or by reference through RemoveInternalTableEx.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IEnumTable GetMapTables();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ITable FindMapTable([In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPTableView FindMapTable2([In, MarshalAs(UnmanagedType.BStr)] string Name, [MarshalAs(UnmanagedType.Interface)] out ITable ppTable);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IEnumGPValue GetGPTableViews();
		/// <summary>
		/// A bool test on an IGPValue. Any type check it performs happens natively, not through a
		/// managed is or as test.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsGPTableView([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPTableView MakeGPTableView([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddInternalTable([In, MarshalAs(UnmanagedType.Interface)] ITable pTable);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddInternalTable2([In, MarshalAs(UnmanagedType.Interface)] ITable pTable, [In, MarshalAs(UnmanagedType.Interface)] IGPTableView pGPTableView);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPTableView MakeGPTableViewFromTable([In, MarshalAs(UnmanagedType.Interface)] ITable pTable);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IFields GetFields([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// Takes no arguments, so its answer can depend only on state inside the COM object or its
		/// environment.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanAddToMap();
		/// <summary>
		/// Writes eight out values: a spatial reference, an extent, and for both M and Z a
		/// has-values flag plus a minimum and maximum. After a normal return C# treats all of them
		/// as assigned. growExtentBy is a plain double with no managed range check.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GenerateSpRef([In, MarshalAs(UnmanagedType.Interface)] IArray pInputTables, [In, MarshalAs(UnmanagedType.Interface)] ITable pOverlayTable, [In] double growExtentBy, [MarshalAs(UnmanagedType.Interface)] out ISpatialReference ppSpRef, [MarshalAs(UnmanagedType.Interface)] out IEnvelope ppExtent, out bool pHasMs, out double pMMin, out double pMMax, out bool pHasZs, out double pZMin, out double pZMax);
		/// <summary>
		/// The three spatialIndex doubles are positional and share one type, so their order is
		/// enforced only by argument position. pUnk is an untyped IUnknown, while pGeometryDef is
		/// typed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetGridIndex([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] IArray pInputTables, [In] double spatialIndex1, [In] double spatialIndex2, [In] double spatialIndex3, [In, MarshalAs(UnmanagedType.IUnknown)] object pUnk, [In, MarshalAs(UnmanagedType.Interface)] IGeometryDef pGeometryDef);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsDatasetType([In, MarshalAs(UnmanagedType.IUnknown)] object pUnknown);
		/// <summary>
		/// Takes both an IGPValue and a name. RemoveFromMapEx near the end takes only the IGPValue.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveFromMap([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsDerived([In, MarshalAs(UnmanagedType.IUnknown)] object pInput);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RefreshView();
		/// <summary>
		/// The inverse direction of UnpackGPValue. It takes the IGPValue first and the IUnknown
		/// object second, and returns nothing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void PackGPValue([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [In, MarshalAs(UnmanagedType.IUnknown)] object pInput);
		/// <summary>
		/// Direction is an esriGPParameterDirection enum passed by value as its underlying integer.
		/// The text argument is marshaled as a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPValue CreateParameterValue([In, MarshalAs(UnmanagedType.BStr)] string text, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType, [In] esriGPParameterDirection Direction);
		/// <summary>
		/// Differs from Exists only by the extra checkDerived flag. Both return bool for an
		/// IGPValue.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool ValidateExists([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In] bool checkDerived);
		/// <summary>
		/// GetGxObject returns a single untyped object for one IDataElement. GetGxObjects and
		/// MakeDataElements return an IArray for a path, so their elements must be read through
		/// IArray and cast.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object GetGxObject([In, MarshalAs(UnmanagedType.Interface)] IDataElement pDataElement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IArray GetGxObjects([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IArray MakeDataElements([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pBrowseOptions);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IEnumGPValue GetGPMapData();
		/// <summary>
		/// Accepts any COM object as IUnknown and returns an IGPValue. Unlike UnpackGPValue, its
		/// name and signature are the only things that separate the two on the managed side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPValue MakeGPValueFromObject([In, MarshalAs(UnmanagedType.IUnknown)] object pUnk);
		/// <summary>
		/// Takes no arguments. Along with ReleaseInternals and RemoveInternalData, it is a
		/// parameterless call whose effect can only be on native state.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveInternalValues();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveInternalLayer([In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveInternalTable([In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IRaster DecodeRaster([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// The M and Z bounds come in the order MMin, MMax, ZMin, ZMax, the same order in which
		/// GenerateSpRef writes them. All four are doubles, so passing GenerateSpRef's pMMin of 0
		/// and pMMax of 100 into the Z slots by mistake compiles with no warning. pWkspFDS is
		/// untyped IUnknown.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ISpatialReference GetGPSpRefEnv([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] ISpatialReference pSrcSpRef, [In, MarshalAs(UnmanagedType.Interface)] IEnvelope pNewExtent, [In] double newMMin, [In] double newMMax, [In] double newZMin, [In] double newZMax, [In, MarshalAs(UnmanagedType.IUnknown)] object pWkspFDS);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveInternalLayerEx([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveInternalTableEx([In, MarshalAs(UnmanagedType.Interface)] ITable pTable);
		/// <summary>
		/// This starts the explicit IGPUtilities2 implementations, which repeat the public members
		/// with identical marshaling. A call through an IGPUtilities2 reference binds to these,
		/// while a call through a GPUtilitiesClass reference binds to the public virtual ones. Both
		/// forward to the COM object, and editing one copy does not change the other.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPMessages IGPUtilities2.InternalValidate([In, MarshalAs(UnmanagedType.Interface)] IArray pParameters, [In, MarshalAs(UnmanagedType.Interface)] IArray pParamValues, [In] bool updateValues, [In] bool honorDerivedFlag, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.InternalValidateValue([In, MarshalAs(UnmanagedType.Interface)] IGPParameter pParameter, [In, MarshalAs(UnmanagedType.IUnknown)] object pValue, [In] bool updateValue, [In] bool honorDerivedFlag, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] IGPMessage pMessage);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IGPUtilities2.IsBadMessage([In, MarshalAs(UnmanagedType.Interface)] IGPMessages pMessages, [In] int Index);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPValue IGPUtilities2.GenerateDefaultOutputValue([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.BStr)] string functionname, [In, MarshalAs(UnmanagedType.Interface)] IGPParameter pOutputParam, [In, MarshalAs(UnmanagedType.Interface)] IGPValue pInputValue, [In, MarshalAs(UnmanagedType.BStr)] string extension, [In] int outputFileBaseLimit);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.QualifyOutputDataElement([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		extern string IGPUtilities2.QualifyOutputCatalogPath([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		extern string IGPUtilities2.GetUnQualifiedCatalogPath([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// This property exists only as an explicit IGPUtilities2 member, so it is reachable only
		/// after a cast to IGPUtilities2. Both the getter and the setter marshal the value as a
		/// BSTR.
		/// </summary>
		extern string IGPUtilities2.Workspace
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		/// <summary>
		/// A getter only, typed as object and marshaled from IUnknown, so callers must cast the
		/// result. Like Workspace, it is reachable only through an IGPUtilities2 reference.
		/// </summary>
		extern object IGPUtilities2.Catalog
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IUnknown)]
			get;
		}
		/// <summary>
		/// A read-write bool reachable only through IGPUtilities2. Setting it changes state inside
		/// the COM object, since the class holds no managed field for it.
		/// </summary>
		extern bool IGPUtilities2.RefreshCatalogParent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}
		/// <summary>
		/// The data-element, dataset and map members below repeat the public forms one for one. A
		/// signature change must be made in both places so that the interface and class views stay
		/// the same.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IDataElement IGPUtilities2.MakeDataElement([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType, [In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pExpandOptions);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IDataElement IGPUtilities2.MakeDataElementFromNameObject([In, MarshalAs(UnmanagedType.Interface)] IName Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.ExpandDataElement([In, MarshalAs(UnmanagedType.Interface)] IDataElement pInDE, [In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pExpandOptions);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IDataElement IGPUtilities2.CreateDataElement([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType, [In, MarshalAs(UnmanagedType.BStr)] string optionalWorkspace);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPValue IGPUtilities2.CreateFeatureLayer([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IRasterDataset IGPUtilities2.OpenRasterDatasetFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IFeatureClass IGPUtilities2.OpenFeatureClassFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern ITable IGPUtilities2.OpenTableFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IRasterLayer IGPUtilities2.OpenRasterLayerFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IFeatureLayer IGPUtilities2.OpenFeatureLayerFromString([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IName IGPUtilities2.CreateFeatureClassName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IName IGPUtilities2.CreateRasterDatasetName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IName IGPUtilities2.CreateRasterCatalogName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IName IGPUtilities2.CreateTableName([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IDataset IGPUtilities2.OpenDataset([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IDataset IGPUtilities2.OpenDatasetFromLocation([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.AddToMap([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In] bool temporary, [In, MarshalAs(UnmanagedType.IUnknown)] object pUnkRenderer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.RefreshCatalog([In, MarshalAs(UnmanagedType.Interface)] IDataElement pSourceDataElement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.ExportFeatureClass([In, MarshalAs(UnmanagedType.Interface)] IDataElement pSourceDataElement, [In, MarshalAs(UnmanagedType.Interface)] IDataElement pTargetDataElement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.Delete([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.Rename([In, MarshalAs(UnmanagedType.Interface)] IGPValue pSourceGPValue, [In, MarshalAs(UnmanagedType.Interface)] IGPValue pTargetGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.Copy([In, MarshalAs(UnmanagedType.Interface)] IGPValue pSourceGPValue, [In, MarshalAs(UnmanagedType.Interface)] IGPValue pTargetGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IGPUtilities2.Exists([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IGPUtilities2.CompareWildCard([In, MarshalAs(UnmanagedType.BStr)] string wildCard, [In, MarshalAs(UnmanagedType.BStr)] string Data);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IName IGPUtilities2.GetNameObject([In, MarshalAs(UnmanagedType.Interface)] IDataElement pDataElement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IName IGPUtilities2.GetNameObjectFromLocation([In, MarshalAs(UnmanagedType.BStr)] string locationMoniker);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		extern object IGPUtilities2.GetGxObjectFromLocation([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IGPUtilities2.FieldExists([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In, MarshalAs(UnmanagedType.Interface)] IField pField);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IField IGPUtilities2.FindField([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IEnumLayer IGPUtilities2.GetMapLayers();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern ILayer IGPUtilities2.FindMapLayer([In, MarshalAs(UnmanagedType.BStr)] string Name);
		/// <summary>
		/// The explicit FindMapLayer2 keeps the same out ILayer parameter, so callers through
		/// IGPUtilities2 also get both the IGPLayer and the ILayer from one call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPLayer IGPUtilities2.FindMapLayer2([In, MarshalAs(UnmanagedType.BStr)] string Name, [MarshalAs(UnmanagedType.Interface)] out ILayer ppLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IEnumGPValue IGPUtilities2.GetGPLayers();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPLayer IGPUtilities2.MakeGPLayer([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPEnvironment IGPUtilities2.GetEnvironment([In, MarshalAs(UnmanagedType.Interface)] IArray pEnvironments, [In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.AddInternalLayer([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.AddInternalLayer2([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer, [In, MarshalAs(UnmanagedType.Interface)] IGPLayer pGPLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPLayer IGPUtilities2.MakeGPLayerFromLayer([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IName IGPUtilities2.CreateParentFromCatalogPath([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPValue IGPUtilities2.UnpackGPValue([In, MarshalAs(UnmanagedType.IUnknown)] object pInput);
		/// <summary>
		/// The explicit Decode... members keep the same out parameters as the public ones,
		/// including the IQueryFilter output of DecodeFeatureLayer and DecodeTableView.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.DecodeRasterLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [MarshalAs(UnmanagedType.Interface)] out IRasterDataset ppRD);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.DecodeFeatureLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [MarshalAs(UnmanagedType.Interface)] out IFeatureClass ppFC, [MarshalAs(UnmanagedType.Interface)] out IQueryFilter ppQF);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.DecodeTableView([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [MarshalAs(UnmanagedType.Interface)] out ITable ppTable, [MarshalAs(UnmanagedType.Interface)] out IQueryFilter ppQF);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern ILayer IGPUtilities2.DecodeLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IStandaloneTable IGPUtilities2.DecodeStandaloneTable([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IDETable IGPUtilities2.DecodeDETable([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.ReleaseInternals();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IEnumTable IGPUtilities2.GetMapTables();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern ITable IGPUtilities2.FindMapTable([In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPTableView IGPUtilities2.FindMapTable2([In, MarshalAs(UnmanagedType.BStr)] string Name, [MarshalAs(UnmanagedType.Interface)] out ITable ppTable);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IEnumGPValue IGPUtilities2.GetGPTableViews();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IGPUtilities2.IsGPTableView([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPTableView IGPUtilities2.MakeGPTableView([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.AddInternalTable([In, MarshalAs(UnmanagedType.Interface)] ITable pTable);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.AddInternalTable2([In, MarshalAs(UnmanagedType.Interface)] ITable pTable, [In, MarshalAs(UnmanagedType.Interface)] IGPTableView pGPTableView);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPTableView IGPUtilities2.MakeGPTableViewFromTable([In, MarshalAs(UnmanagedType.Interface)] ITable pTable);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IFields IGPUtilities2.GetFields([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IGPUtilities2.CanAddToMap();
		/// <summary>
		/// The explicit GenerateSpRef keeps all eight out parameters in the same order as the
		/// public copy.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.GenerateSpRef([In, MarshalAs(UnmanagedType.Interface)] IArray pInputTables, [In, MarshalAs(UnmanagedType.Interface)] ITable pOverlayTable, [In] double growExtentBy, [MarshalAs(UnmanagedType.Interface)] out ISpatialReference ppSpRef, [MarshalAs(UnmanagedType.Interface)] out IEnvelope ppExtent, out bool pHasMs, out double pMMin, out double pMMax, out bool pHasZs, out double pZMin, out double pZMax);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.SetGridIndex([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] IArray pInputTables, [In] double spatialIndex1, [In] double spatialIndex2, [In] double spatialIndex3, [In, MarshalAs(UnmanagedType.IUnknown)] object pUnk, [In, MarshalAs(UnmanagedType.Interface)] IGeometryDef pGeometryDef);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IGPUtilities2.IsDatasetType([In, MarshalAs(UnmanagedType.IUnknown)] object pUnknown);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.RemoveFromMap([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IGPUtilities2.IsDerived([In, MarshalAs(UnmanagedType.IUnknown)] object pInput);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.RefreshView();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.PackGPValue([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [In, MarshalAs(UnmanagedType.IUnknown)] object pInput);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPValue IGPUtilities2.CreateParameterValue([In, MarshalAs(UnmanagedType.BStr)] string text, [In, MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType, [In] esriGPParameterDirection Direction);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IGPUtilities2.ValidateExists([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In] bool checkDerived);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		extern object IGPUtilities2.GetGxObject([In, MarshalAs(UnmanagedType.Interface)] IDataElement pDataElement);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IArray IGPUtilities2.GetGxObjects([In, MarshalAs(UnmanagedType.BStr)] string catalogPath);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IArray IGPUtilities2.MakeDataElements([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] IDEBrowseOptions pBrowseOptions);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IEnumGPValue IGPUtilities2.GetGPMapData();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IGPValue IGPUtilities2.MakeGPValueFromObject([In, MarshalAs(UnmanagedType.IUnknown)] object pUnk);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.RemoveInternalValues();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.RemoveInternalLayer([In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.RemoveInternalTable([In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IRaster IGPUtilities2.DecodeRaster([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// The explicit GetGPSpRefEnv keeps the MMin, MMax, ZMin, ZMax order, so the same risk of
		/// swapping M and Z applies through the interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern ISpatialReference IGPUtilities2.GetGPSpRefEnv([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] ISpatialReference pSrcSpRef, [In, MarshalAs(UnmanagedType.Interface)] IEnvelope pNewExtent, [In] double newMMin, [In] double newMMax, [In] double newZMin, [In] double newZMax, [In, MarshalAs(UnmanagedType.IUnknown)] object pWkspFDS);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.RemoveInternalLayerEx([In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IGPUtilities2.RemoveInternalTableEx([In, MarshalAs(UnmanagedType.Interface)] ITable pTable);
		/// <summary>
		/// From here on, the members are public virtual only and have no explicit IGPUtilities2
		/// twin in this class, so they are reached through a GPUtilitiesClass reference. Open takes
		/// an IGPValue and returns an untyped IUnknown object, while OpenFromString does the same
		/// from a string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object Open([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
		/// <summary>
		/// The path comes before the layer. The method returns void, so whether the save succeeded
		/// shows up only as the absence of an exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveLayer([In, MarshalAs(UnmanagedType.BStr)] string catalogPath, [In, MarshalAs(UnmanagedType.Interface)] ILayer pLayer);
		/// <summary>
		/// GetActiveView, GetMap, GetBasicMap and InApplication take no arguments. Their results
		/// can depend only on the environment the COM object runs in.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IActiveView GetActiveView();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IMap GetMap();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IBasicMap GetBasicMap();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool InApplication();
		/// <summary>
		/// Uses the same untyped pUnkRenderer argument as AddToMap, but returns the built ILayer
		/// instead of adding it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ILayer MakeLayer([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.IUnknown)] object pUnkRenderer);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IStatusBar GetStatusBar();
		/// <summary>
		/// StartEditOperation, AbortEditOperation and StopEditOperation all take an IWorkspaceEdit,
		/// and only Stop takes a label. The class tracks no state, so any rule that a start must
		/// come before a stop or abort is up to the native side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void StartEditOperation([In, MarshalAs(UnmanagedType.Interface)] IWorkspaceEdit pWorkspace, [In] bool bHasPrivateEditSession);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AbortEditOperation([In, MarshalAs(UnmanagedType.Interface)] IWorkspaceEdit pWorkspace);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void StopEditOperation([In, MarshalAs(UnmanagedType.Interface)] IWorkspaceEdit pWorkspace, [In, MarshalAs(UnmanagedType.BStr)] string operationLabel);
		/// <summary>
		/// Returns void, so its typed output channels are the IGPCodedValueDomain and IGPMessages
		/// objects the caller passes in. iUnk is untyped IUnknown, and the input spatial reference
		/// comes before the output one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GenerateGeographicTransformDomain([In, MarshalAs(UnmanagedType.IUnknown)] object iUnk, [In, MarshalAs(UnmanagedType.Interface)] IGPCodedValueDomain pGTDomain, [In, MarshalAs(UnmanagedType.Interface)] ISpatialReference pInSR, [In, MarshalAs(UnmanagedType.Interface)] ISpatialReference pOutSR, [In, MarshalAs(UnmanagedType.Interface)] IGPMessages pMessages);
		/// <summary>
		/// ppGTs is a ref parameter, so C# requires the caller to assign the variable, even to
		/// null, before the call. The native side may write a different ICompositeGeoTransformation
		/// back into it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetGTOperationSet([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGTs, [In, MarshalAs(UnmanagedType.Interface)] ISpatialReference pInSR, [In, MarshalAs(UnmanagedType.Interface)] ISpatialReference pOutSR, [In, MarshalAs(UnmanagedType.Interface)] ref ICompositeGeoTransformation ppGTs);
		/// <summary>
		/// Returns an IEnvelope and writes an esriGPExtentEnum through an out parameter. After a
		/// normal return the caller has both values without needing a second call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IEnvelope GetExtent([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, out esriGPExtentEnum envType);
		/// <summary>
		/// Matches GetGPSpRefEnv except for a target spatial reference inserted after the source.
		/// Converting a call from one method to the other means adding exactly that argument and
		/// keeping the rest in order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ISpatialReference GetGPSpRefEnvEx([In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] ISpatialReference pSrcSpRef, [In, MarshalAs(UnmanagedType.Interface)] ISpatialReference pTgtSpRef, [In, MarshalAs(UnmanagedType.Interface)] IEnvelope pNewExtent, [In] double newMMin, [In] double newMMax, [In] double newZMin, [In] double newZMax, [In, MarshalAs(UnmanagedType.IUnknown)] object pWkspFDS);
		/// <summary>
		/// Alias, location and ToolboxName are all BSTR strings in that order, so a misordered call
		/// compiles without complaint.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CreateToolboxFromFactory([In, MarshalAs(UnmanagedType.BStr)] string Alias, [In, MarshalAs(UnmanagedType.BStr)] string location, [In, MarshalAs(UnmanagedType.BStr)] string ToolboxName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetInternalMap([In, MarshalAs(UnmanagedType.Interface)] IMap pMap);
		/// <summary>
		/// Takes an IGPValue and a name string, and returns a string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetLayerName([In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue, [In, MarshalAs(UnmanagedType.BStr)] string Name);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveInternalData();
		/// <summary>
		/// GetInMemoryWorkspace returns an IWorkspace, and ClearInMemoryWorkspace takes no
		/// arguments. Any link between the two is held by the COM object, not by this class.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IWorkspace GetInMemoryWorkspace();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ClearInMemoryWorkspace();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object OpenFromString([In, MarshalAs(UnmanagedType.BStr)] string NameString);
		/// <summary>
		/// SetupEditSession takes an IClass, and CleanupEditSession takes an abort flag. Any
		/// pairing between the two lives only on the native side, since no managed field records an
		/// open session.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetupEditSession([In, MarshalAs(UnmanagedType.Interface)] IClass pTable);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CleanupEditSession([In] bool abort);
		/// <summary>
		/// Removes by IGPValue alone, without the name argument RemoveFromMap requires.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveFromMapEx([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue);
		/// <summary>
		/// Has the same arguments as AddToMap plus a trailing Visible flag, so callers switching
		/// from AddToMap add one bool at the end.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddToMapEx([In, MarshalAs(UnmanagedType.Interface)] IGPValue pGPValue, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In] bool temporary, [In, MarshalAs(UnmanagedType.IUnknown)] object pUnkRenderer, [In] bool Visible);
  }
}
