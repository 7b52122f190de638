// Types that this library uses and no other file declares: the coclass interfaces and the
// interfaces its classes implement.
using System;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
    /// <summary>
    /// Each CoClass interface here is empty and inherits one interface, so a reference typed as it
    /// exposes exactly the inherited members, and CoClass records which class stands behind it.
    /// This one pairs with AGSCatalogPathParserClass and exposes IParseNameString, the same base
    /// that GDSCatalogPathParser and StandaloneCatalogPathParser use.
    /// </summary>
    [CoClass(typeof(AGSCatalogPathParserClass))]
    public interface AGSCatalogPathParser : ESRI.ArcGIS.esriSystem.IParseNameString { }
    /// <summary>
    /// The DE interfaces inherit Geodatabase data-element interfaces, except DEToolbox, which
    /// inherits the local IDEToolbox. IDEToolbox declares no members, so a DEToolbox reference
    /// offers nothing beyond the type name.
    /// </summary>
    [CoClass(typeof(DEDatasetTypeClass))]
    public interface DEDatasetType : ESRI.ArcGIS.Geodatabase.IDEDatasetType { }
    [CoClass(typeof(DEGeoDatasetTypeClass))]
    public interface DEGeoDatasetType : ESRI.ArcGIS.Geodatabase.IDEGeoDatasetType { }
    [CoClass(typeof(DEToolboxClass))]
    public interface DEToolbox : IDEToolbox { }
    [CoClass(typeof(DETypeClass))]
    public interface DEType : ESRI.ArcGIS.Geodatabase.IDataElementType { }
    /// <summary>
    /// Unlike most entries here, this one carries ComImport and a Guid besides CoClass. C# lets an
    /// interface with both ComImport and CoClass appear after new. So new DEUtilities() constructs
    /// a DEUtilitiesClass and yields it as this interface.
    /// </summary>
    [ComImport, Guid("39FCBA4F-FAD5-4360-A91E-F6C995205676"), CoClass(typeof(DEUtilitiesClass))]
    public interface DEUtilities : IDEUtilities { }
    [CoClass(typeof(DataElementDomainClass))]
    public interface DataElementDomain : ESRI.ArcGIS.esriSystem.IClone { }
    /// <summary>
    /// This is also ComImport with its own Guid. Its base is IBStringArray, not the esriSystem
    /// IEnumBSTR that is declared elsewhere for this program.
    /// </summary>
    [ComImport, Guid("0C39CB39-FD27-49DA-89D2-FC3F017064F9"), CoClass(typeof(EnumBSTRClass))]
    public interface EnumBSTR : IBStringArray { }
    /// <summary>
    /// Despite the Enum prefix, it extends IArray, as EnumGPName does, rather than an enumerator
    /// interface.
    /// </summary>
    [CoClass(typeof(EnumGPEnvironmentClass))]
    public interface EnumGPEnvironment : ESRI.ArcGIS.esriSystem.IArray { }
    [CoClass(typeof(EnumGPNameClass))]
    public interface EnumGPName : ESRI.ArcGIS.esriSystem.IArray { }
    [CoClass(typeof(GDSCatalogPathParserClass))]
    public interface GDSCatalogPathParser : ESRI.ArcGIS.esriSystem.IParseNameString { }
    /// <summary>
    /// It inherits the Geodatabase IGPCodedValueDomain. GPCodedValueDomainProperty, next, uses the
    /// local IGPCodedValueDomainProperty, which declares no members.
    /// </summary>
    [CoClass(typeof(GPCodedValueDomainClass))]
    public interface GPCodedValueDomain : ESRI.ArcGIS.Geodatabase.IGPCodedValueDomain { }
    [CoClass(typeof(GPCodedValueDomainPropertyClass))]
    public interface GPCodedValueDomainProperty : IGPCodedValueDomainProperty { }
    [CoClass(typeof(GPCompositeDataTypeClass))]
    public interface GPCompositeDataType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// Most Domain interfaces in this file extend IClone. A reference typed as one of them
    /// therefore offers only what IClone offers, not a domain-specific interface.
    /// </summary>
    [CoClass(typeof(GPCompositeDomainClass))]
    public interface GPCompositeDomain : ESRI.ArcGIS.esriSystem.IClone { }
    /// <summary>
    /// This is the first value and type pair. The value interface extends IGPValue, whose DataType
    /// property returns an IGPDataType, and GPCompositeLayerType, next, extends IGPDataType itself.
    /// GPCoordinateSystem, GPDate, GPDouble, GPEnvelope, GPLine, GPPoint, GPPolygon and several
    /// others repeat this pattern.
    /// </summary>
    [CoClass(typeof(GPCompositeLayerClass))]
    public interface GPCompositeLayer : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPCompositeLayerTypeClass))]
    public interface GPCompositeLayerType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPCoordinateSystemClass))]
    public interface GPCoordinateSystem : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPCoordinateSystemTypeClass))]
    public interface GPCoordinateSystemType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPCovAnnoDomainClass))]
    public interface GPCovAnnoDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPCoverageDomainClass))]
    public interface GPCoverageDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPCoverageFeatureClassDomainClass))]
    public interface GPCoverageFeatureClassDomain : ESRI.ArcGIS.esriSystem.IClone { }
    /// <summary>
    /// This is ComImport with a Guid, so new GPCreateTiles() builds a GPCreateTilesClass. It
    /// exposes the local IGPCreateTiles rather than an esriSystem or Geodatabase interface.
    /// </summary>
    [ComImport, Guid("FCE175FA-BC70-4973-9A8D-15B1ED8435A1"), CoClass(typeof(GPCreateTilesClass))]
    public interface GPCreateTiles : IGPCreateTiles { }
    [CoClass(typeof(GPDataFileClass))]
    public interface GPDataFile : ESRI.ArcGIS.Geodatabase.IGPValue { }
    /// <summary>
    /// Here the type side inherits the local IGPDataFileType, which declares no members, instead of
    /// Geodatabase IGPDataType. So unlike GPDataType-based entries, a GPDataFileType reference
    /// exposes no DataType-related members.
    /// </summary>
    [CoClass(typeof(GPDataFileTypeClass))]
    public interface GPDataFileType : IGPDataFileType { }
    [CoClass(typeof(GPDatasetDomainClass))]
    public interface GPDatasetDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPDateClass))]
    public interface GPDate : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPDateTypeClass))]
    public interface GPDateType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// This is ComImport with the same Guid as GPGenerateMapServerCache,
    /// GPGenerateMapServerCacheTilingScheme and GPUpdateMapServerCache, and all four extend
    /// IGPFunction. They therefore share one COM interface identity, and choosing among them
    /// changes only the class that new constructs.
    /// </summary>
    [ComImport, Guid("371DD95A-3B31-4BCB-8429-51C0B7D404EE"), CoClass(typeof(GPDeleteMapServerCacheClass))]
    public interface GPDeleteMapServerCache : IGPFunction { }
    [CoClass(typeof(GPDoubleClass))]
    public interface GPDouble : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPDoubleTypeClass))]
    public interface GPDoubleType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPEnvelopeClass))]
    public interface GPEnvelope : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPEnvelopeTypeClass))]
    public interface GPEnvelopeType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPEnvironmentClass))]
    public interface GPEnvironment : ESRI.ArcGIS.esriSystem.IClone { }
    /// <summary>
    /// ComImport and Guid make new GPEnvironmentManager() possible. The members come from
    /// IGPEnvironmentManager, while GPEnvironment, just above, only exposes IClone.
    /// </summary>
    [ComImport, Guid("91C2EDF4-6E2C-43F5-B526-E1A94F6615AA"), CoClass(typeof(GPEnvironmentManagerClass))]
    public interface GPEnvironmentManager : IGPEnvironmentManager { }
    /// <summary>
    /// The value side here is ComImport over IGPExtent. The matching GPExtentType below inherits
    /// the local empty IGPExtentType, not IGPDataType.
    /// </summary>
    [ComImport, Guid("AC621F7A-3033-4321-B1E3-C86A8E3E026F"), CoClass(typeof(GPExtentClass))]
    public interface GPExtent : IGPExtent { }
    [CoClass(typeof(GPExtentTypeClass))]
    public interface GPExtentType : IGPExtentType { }
    [CoClass(typeof(GPFeatureClassDomainClass))]
    public interface GPFeatureClassDomain : ESRI.ArcGIS.esriSystem.IClone { }
    /// <summary>
    /// This is ComImport over IGPFeatureLayer. GPFeatureLayerType, next, inherits the empty local
    /// IGPFeatureLayerType, so the pair does not follow the IGPValue and IGPDataType pattern.
    /// </summary>
    [ComImport, Guid("067B4F1A-9064-4C95-AAEA-61598683C1DF"), CoClass(typeof(GPFeatureLayerClass))]
    public interface GPFeatureLayer : IGPFeatureLayer { }
    [CoClass(typeof(GPFeatureLayerTypeClass))]
    public interface GPFeatureLayerType : IGPFeatureLayerType { }
    /// <summary>
    /// The value side still extends IGPValue, but the type side, GPFeatureRecordSetLayerType,
    /// inherits the empty local IGPFeatureRecordSetLayerType.
    /// </summary>
    [CoClass(typeof(GPFeatureRecordSetLayerClass))]
    public interface GPFeatureRecordSetLayer : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPFeatureRecordSetLayerTypeClass))]
    public interface GPFeatureRecordSetLayerType : IGPFeatureRecordSetLayerType { }
    [CoClass(typeof(GPFieldChoiceListClass))]
    public interface GPFieldChoiceList : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPFieldDomainClass))]
    public interface GPFieldDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPFieldInfoClass))]
    public interface GPFieldInfo : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPFieldInfoDomainClass))]
    public interface GPFieldInfoDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPFieldInfoPropertyClass))]
    public interface GPFieldInfoProperty : IGPFieldInfoProperty { }
    [CoClass(typeof(GPFieldInfoTypeClass))]
    public interface GPFieldInfoType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// This is ComImport with a Guid over IGPFieldMap. GPFieldMapping, next, is a plain IGPValue
    /// paired with GPFieldMappingType over IGPDataType.
    /// </summary>
    [ComImport, Guid("64DC7625-BB93-4CAD-BBCA-C4BF5E9F6807"), CoClass(typeof(GPFieldMapClass))]
    public interface GPFieldMap : IGPFieldMap { }
    [CoClass(typeof(GPFieldMappingClass))]
    public interface GPFieldMapping : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPFieldMappingTypeClass))]
    public interface GPFieldMappingType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// It extends Geodatabase IGPDomain directly, unlike most domain entries in this file, which
    /// extend IClone.
    /// </summary>
    [CoClass(typeof(GPFileDomainClass))]
    public interface GPFileDomain : ESRI.ArcGIS.Geodatabase.IGPDomain { }
    /// <summary>
    /// The name-style entries GPFunctionName, GPMultiValueTypeName, GPToolName and GPToolboxName
    /// all extend esriSystem IName. A reference of any of them exposes the same members.
    /// </summary>
    [CoClass(typeof(GPFunctionNameClass))]
    public interface GPFunctionName : ESRI.ArcGIS.esriSystem.IName { }
    [CoClass(typeof(GPGdbAnnoDomainClass))]
    public interface GPGdbAnnoDomain : ESRI.ArcGIS.esriSystem.IClone { }
    /// <summary>
    /// This shares its Guid and IGPFunction base with GPDeleteMapServerCache. Only the CoClass
    /// target differs.
    /// </summary>
    [ComImport, Guid("371DD95A-3B31-4BCB-8429-51C0B7D404EE"), CoClass(typeof(GPGenerateMapServerCacheClass))]
    public interface GPGenerateMapServerCache : IGPFunction { }
    [ComImport, Guid("371DD95A-3B31-4BCB-8429-51C0B7D404EE"), CoClass(typeof(GPGenerateMapServerCacheTilingSchemeClass))]
    public interface GPGenerateMapServerCacheTilingScheme : IGPFunction { }
    [CoClass(typeof(GPGroupLayerClass))]
    public interface GPGroupLayer : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPGroupLayerTypeClass))]
    public interface GPGroupLayerType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// Both halves of this pair inherit local empty interfaces, IGPINFOExpression and
    /// IGPINFOExpressionType, so neither exposes any members.
    /// </summary>
    [CoClass(typeof(GPINFOExpressionClass))]
    public interface GPINFOExpression : IGPINFOExpression { }
    [CoClass(typeof(GPINFOExpressionTypeClass))]
    public interface GPINFOExpressionType : IGPINFOExpressionType { }
    /// <summary>
    /// It inherits IGPLayerType from the DataSourcesFile namespace, not a local or Geodatabase
    /// interface.
    /// </summary>
    [CoClass(typeof(GPLayerTypeClass))]
    public interface GPLayerType : ESRI.ArcGIS.DataSourcesFile.IGPLayerType { }
    [CoClass(typeof(GPLayersAndTablesDomainClass))]
    public interface GPLayersAndTablesDomain : IGPLayersAndTablesDomain { }
    [CoClass(typeof(GPLineClass))]
    public interface GPLine : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPLineTypeClass))]
    public interface GPLineType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPLinearUnitClass))]
    public interface GPLinearUnit : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPLinearUnitTypeClass))]
    public interface GPLinearUnitType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPMeasureFieldsDomainClass))]
    public interface GPMeasureFieldsDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPMultiValueClass))]
    public interface GPMultiValue : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPMultiValueTypeClass))]
    public interface GPMultiValueType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPMultiValueTypeNameClass))]
    public interface GPMultiValueTypeName : ESRI.ArcGIS.esriSystem.IName { }
    [CoClass(typeof(GPNetCDFWorkspaceClass))]
    public interface GPNetCDFWorkspace : IGPNetCDFWorkspace { }
    [CoClass(typeof(GPNetworkDatasetLayerClass))]
    public interface GPNetworkDatasetLayer : IGPNetworkDatasetLayer { }
    [CoClass(typeof(GPParameterInfosClass))]
    public interface GPParameterInfos : IGPParameterInfos { }
    [CoClass(typeof(GPParseStringClass))]
    public interface GPParseString : IGPParseString { }
    [CoClass(typeof(GPPointClass))]
    public interface GPPoint : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPPointTypeClass))]
    public interface GPPointType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPPolygonClass))]
    public interface GPPolygon : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPPolygonTypeClass))]
    public interface GPPolygonType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPQueryTableFieldsDomainClass))]
    public interface GPQueryTableFieldsDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPQueryTableIDsDomainClass))]
    public interface GPQueryTableIDsDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPRAFieldDomainClass))]
    public interface GPRAFieldDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPRandomNumberGeneratorClass))]
    public interface GPRandomNumberGenerator : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPRandomNumberGeneratorTypeClass))]
    public interface GPRandomNumberGeneratorType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// It extends the Geodatabase IRangeDomain, unlike the IClone-based domains around it.
    /// </summary>
    [CoClass(typeof(GPRangeDomainClass))]
    public interface GPRangeDomain : ESRI.ArcGIS.Geodatabase.IRangeDomain { }
    [CoClass(typeof(GPRasterCatalogLayerClass))]
    public interface GPRasterCatalogLayer : IGPRasterCatalogLayer { }
    [CoClass(typeof(GPRasterFormulatedClass))]
    public interface GPRasterFormulated : IGPRasterFormulated { }
    [CoClass(typeof(GPRasterFormulatedTypeClass))]
    public interface GPRasterFormulatedType : IGPRasterFormulatedType { }
    /// <summary>
    /// Each raster GDB environment entry from here to GPRasterGDBEnvTileSizeType inherits a local
    /// interface of matching name, and every one of those is empty. A reference typed as any of
    /// them is a marker type only.
    /// </summary>
    [CoClass(typeof(GPRasterGDBEnvCompressionClass))]
    public interface GPRasterGDBEnvCompression : IGPRasterGDBEnvCompression { }
    [CoClass(typeof(GPRasterGDBEnvCompressionTypeClass))]
    public interface GPRasterGDBEnvCompressionType : IGPRasterGDBEnvCompressionType { }
    [CoClass(typeof(GPRasterGDBEnvPyramidClass))]
    public interface GPRasterGDBEnvPyramid : IGPRasterGDBEnvPyramid { }
    [CoClass(typeof(GPRasterGDBEnvPyramidTypeClass))]
    public interface GPRasterGDBEnvPyramidType : IGPRasterGDBEnvPyramidType { }
    [CoClass(typeof(GPRasterGDBEnvStatisticsClass))]
    public interface GPRasterGDBEnvStatistics : IGPRasterGDBEnvStatistics { }
    [CoClass(typeof(GPRasterGDBEnvStatisticsTypeClass))]
    public interface GPRasterGDBEnvStatisticsType : IGPRasterGDBEnvStatisticsType { }
    [CoClass(typeof(GPRasterGDBEnvTileSizeClass))]
    public interface GPRasterGDBEnvTileSize : IGPRasterGDBEnvTileSize { }
    [CoClass(typeof(GPRasterGDBEnvTileSizeTypeClass))]
    public interface GPRasterGDBEnvTileSizeType : IGPRasterGDBEnvTileSizeType { }
    [CoClass(typeof(GPRasterLayerClass))]
    public interface GPRasterLayer : IGPRasterLayer { }
    [CoClass(typeof(GPRasterLayerTypeClass))]
    public interface GPRasterLayerType : IGPRasterLayerType { }
    [CoClass(typeof(GPRecordSetClass))]
    public interface GPRecordSet : ESRI.ArcGIS.Geodatabase.IGPValue { }
    /// <summary>
    /// The type side inherits the empty local IGPRecordSetType, while GPRecordSet, above, extends
    /// IGPValue.
    /// </summary>
    [CoClass(typeof(GPRecordSetTypeClass))]
    public interface GPRecordSetType : IGPRecordSetType { }
    [CoClass(typeof(GPRepresentationLayerDomainClass))]
    public interface GPRepresentationLayerDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPResultClass))]
    public interface GPResult : IGPResult { }
    [CoClass(typeof(GPResultOptionsClass))]
    public interface GPResultOptions : IGPResultOptions { }
    [CoClass(typeof(GPRouteDomainClass))]
    public interface GPRouteDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPRouteIDFieldsDomainClass))]
    public interface GPRouteIDFieldsDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPRouteMeasureEventDomainClass))]
    public interface GPRouteMeasureEventDomain : ESRI.ArcGIS.esriSystem.IClone { }
    /// <summary>
    /// The event properties pair follows the IGPValue and IGPDataType pattern, unlike the route
    /// domains above it, which extend IClone.
    /// </summary>
    [CoClass(typeof(GPRouteMeasureEventPropertiesClass))]
    public interface GPRouteMeasureEventProperties : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPRouteMeasureEventPropertiesTypeClass))]
    public interface GPRouteMeasureEventPropertiesType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// It extends the local empty IGPServer. GPServerSync and GPServerTrackCancel, below, likewise
    /// inherit empty local interfaces.
    /// </summary>
    [CoClass(typeof(GPServerLPClass))]
    public interface GPServerLP : IGPServer { }
    [CoClass(typeof(GPServerObjectDescriptionClass))]
    public interface GPServerObjectDescription : ESRI.ArcGIS.GISClient.IServerObjectDescription { }
    [CoClass(typeof(GPServerSyncClass))]
    public interface GPServerSync : IGPServerSync { }
    [CoClass(typeof(GPServerTrackCancelClass))]
    public interface GPServerTrackCancel : IGPServerTrackCancel { }
    /// <summary>
    /// The value side extends IXMLSerialize rather than IGPValue. A GPSpatialReference reference
    /// thus lacks DataType, even though GPSpatialReferenceType, next, extends IGPDataType.
    /// </summary>
    [CoClass(typeof(GPSpatialReferenceClass))]
    public interface GPSpatialReference : ESRI.ArcGIS.esriSystem.IXMLSerialize { }
    [CoClass(typeof(GPSpatialReferenceTypeClass))]
    public interface GPSpatialReferenceType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// It inherits the local empty IGPString, while GPStringType, next, extends Geodatabase
    /// IGPDataType.
    /// </summary>
    [CoClass(typeof(GPStringClass))]
    public interface GPString : IGPString { }
    [CoClass(typeof(GPStringTypeClass))]
    public interface GPStringType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// Through IGPTableView, a GPTableView reference exposes AddToFIDSet. That is the only member
    /// any interface in this file declares itself.
    /// </summary>
    [CoClass(typeof(GPTableViewClass))]
    public interface GPTableView : IGPTableView { }
    [CoClass(typeof(GPTableViewTypeClass))]
    public interface GPTableViewType : IGPTableViewType { }
    [CoClass(typeof(GPTablesDomainClass))]
    public interface GPTablesDomain : IGPTablesDomain { }
    [CoClass(typeof(GPTerrainLayerClass))]
    public interface GPTerrainLayer : IGPTerrainLayer { }
    [CoClass(typeof(GPTerrainLayerTypeClass))]
    public interface GPTerrainLayerType : IGPTerrainLayerType { }
    /// <summary>
    /// It inherits the empty local IGPTest.
    /// </summary>
    [CoClass(typeof(GPTestClass))]
    public interface GPTest : IGPTest { }
    [CoClass(typeof(GPTinLayerClass))]
    public interface GPTinLayer : IGPTinLayer { }
    [CoClass(typeof(GPTinLayerTypeClass))]
    public interface GPTinLayerType : IGPTinLayerType { }
    [CoClass(typeof(GPToolInfoClass))]
    public interface GPToolInfo : IGPToolInfo { }
    [CoClass(typeof(GPToolInfosClass))]
    public interface GPToolInfos : IGPToolInfos { }
    [CoClass(typeof(GPToolNameClass))]
    public interface GPToolName : ESRI.ArcGIS.esriSystem.IName { }
    [CoClass(typeof(GPToolboxNameClass))]
    public interface GPToolboxName : ESRI.ArcGIS.esriSystem.IName { }
    [CoClass(typeof(GPTopologyLayerClass))]
    public interface GPTopologyLayer : IGPTopologyLayer { }
    [CoClass(typeof(GPTopologyLayerTypeClass))]
    public interface GPTopologyLayerType : IGPTopologyLayerType { }
    [CoClass(typeof(GPTypeClass))]
    public interface GPType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// This is the fourth interface with the shared map-server-cache Guid over IGPFunction.
    /// </summary>
    [ComImport, Guid("371DD95A-3B31-4BCB-8429-51C0B7D404EE"), CoClass(typeof(GPUpdateMapServerCacheClass))]
    public interface GPUpdateMapServerCache : IGPFunction { }
    /// <summary>
    /// ComImport with a Guid makes new GPUtilities() construct a GPUtilitiesClass typed as
    /// IGPUtilities.
    /// </summary>
    [ComImport, Guid("32F06B8F-A395-4F4E-B24F-52BBEF06A036"), CoClass(typeof(GPUtilitiesClass))]
    public interface GPUtilities : IGPUtilities { }
    [CoClass(typeof(GPValueTableClass))]
    public interface GPValueTable : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPValueTableTypeClass))]
    public interface GPValueTableType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// This is ComImport over IGPValues.
    /// </summary>
    [ComImport, Guid("8705C67F-8519-49C4-ABE3-A4783D45D947"), CoClass(typeof(GPValuesClass))]
    public interface GPValues : IGPValues { }
    /// <summary>
    /// It inherits Geodatabase IGPVariable, which, as declared for this program, exposes a readable
    /// and writable Name.
    /// </summary>
    [CoClass(typeof(GPVariableClass))]
    public interface GPVariable : ESRI.ArcGIS.Geodatabase.IGPVariable { }
    /// <summary>
    /// The value side inherits the empty local IGPVariant, while GPVariantType extends IGPDataType.
    /// </summary>
    [CoClass(typeof(GPVariantClass))]
    public interface GPVariant : IGPVariant { }
    [CoClass(typeof(GPVariantTypeClass))]
    public interface GPVariantType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPVirtualTableDomainClass))]
    public interface GPVirtualTableDomain : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(GPWorkspaceDomainClass))]
    public interface GPWorkspaceDomain : ESRI.ArcGIS.esriSystem.IClone { }
    /// <summary>
    /// Despite the Domain name, it extends IGPValue and pairs with GPXYDomainType. That makes it a
    /// value interface, unlike the IClone-based domains. GPZDomain, below, is the same.
    /// </summary>
    [CoClass(typeof(GPXYDomainClass))]
    public interface GPXYDomain : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPXYDomainTypeClass))]
    public interface GPXYDomainType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    [CoClass(typeof(GPZDomainClass))]
    public interface GPZDomain : ESRI.ArcGIS.Geodatabase.IGPValue { }
    [CoClass(typeof(GPZDomainTypeClass))]
    public interface GPZDomainType : ESRI.ArcGIS.Geodatabase.IGPDataType { }
    /// <summary>
    /// These Gp object interfaces carry no attributes and declare no members. They only give a type
    /// name and cannot be used with new.
    /// </summary>
    public interface GpFieldInfoObject { }
    public interface GpFieldMapObject { }
    public interface GpFieldMappingsObject { }
    public interface GpObjectArray { }
    public interface GpPointObject { }
    /// <summary>
    /// This is ComImport with a Guid, so new GpRandomNumberGeneratorObject() yields a
    /// GpRandomNumberGeneratorObjectClass.
    /// </summary>
    [ComImport, Guid("9DBDD887-24C3-413C-89FD-B6B5839D0D26"), CoClass(typeof(GpRandomNumberGeneratorObjectClass))]
    public interface GpRandomNumberGeneratorObject : IGpRandomNumberGeneratorObject { }
    /// <summary>
    /// This is ComImport over IGpSpRefObject.
    /// </summary>
    [ComImport, Guid("20177B11-E8B3-4610-A492-F00AF2E817D3"), CoClass(typeof(GpSpRefObjectClass))]
    public interface GpSpRefObject : IGpSpRefObject { }
    public interface GpValueTableObject { }
    public interface GpVirtualPathParser { }
    /// <summary>
    /// From here to IToolboxWorkspaceFactory, every I-prefixed interface is empty except
    /// IGPTableView. Several serve as bases for the coclass interfaces above, and the rest only
    /// give a type name.
    /// </summary>
    public interface IDERasterDataset { }
    public interface IDEToolbox { }
    public interface IGPAnnoDomain { }
    public interface IGPBoolean { }
    public interface IGPBooleanType { }
    public interface IGPCodedValueDomainProperty { }
    public interface IGPCompositeLayerType { }
    public interface IGPCoordinateSystem { }
    public interface IGPCoordinateSystemType { }
    public interface IGPCoverageDomain { }
    public interface IGPDataFile { }
    public interface IGPDataFileType { }
    public interface IGPDate { }
    public interface IGPDateType { }
    public interface IGPDouble { }
    public interface IGPDoubleType { }
    public interface IGPEnvelopeType { }
    public interface IGPExtentType { }
    public interface IGPFeatureLayerType { }
    public interface IGPFeatureRecordSet { }
    public interface IGPFeatureRecordSetLayer { }
    public interface IGPFeatureRecordSetLayerType { }
    public interface IGPFeatureRecordSetType { }
    public interface IGPFieldInfoDomain { }
    public interface IGPFieldInfoProperty { }
    public interface IGPFieldInfoProperty3 { }
    public interface IGPFieldInfoType { }
    public interface IGPFieldMappingType { }
    public interface IGPFunctionName { }
    public interface IGPGroupLayer { }
    public interface IGPGroupLayerType { }
    public interface IGPINFOExpression { }
    public interface IGPINFOExpressionType { }
    public interface IGPLayersAndTablesDomain { }
    public interface IGPLineType { }
    public interface IGPLinearUnitType { }
    public interface IGPLong { }
    public interface IGPLongType { }
    public interface IGPMeasureFieldsDomain { }
    public interface IGPMessagesCallback { }
    public interface IGPMultiValueDataTypeName { }
    public interface IGPMultiValueType { }
    public interface IGPNetworkDatasetLayer { }
    public interface IGPParameter { }
    public interface IGPParameterInfo { }
    public interface IGPPointType { }
    public interface IGPPolygon { }
    public interface IGPPolygonType { }
    public interface IGPQueryTableFieldsDomain { }
    public interface IGPQueryTableIDsDomain { }
    public interface IGPRAFieldDomain { }
    public interface IGPRandomNumberGenerator { }
    public interface IGPRandomNumberGeneratorType { }
    public interface IGPRasterCatalogLayer { }
    public interface IGPRasterCatalogLayerType { }
    public interface IGPRasterData { }
    public interface IGPRasterDataLayer { }
    public interface IGPRasterDataLayerType { }
    public interface IGPRasterDataType { }
    public interface IGPRasterFormulated { }
    public interface IGPRasterFormulatedType { }
    public interface IGPRasterGDBEnvCompression { }
    public interface IGPRasterGDBEnvCompressionType { }
    public interface IGPRasterGDBEnvPyramid { }
    public interface IGPRasterGDBEnvPyramidType { }
    public interface IGPRasterGDBEnvStatistics { }
    public interface IGPRasterGDBEnvStatisticsType { }
    public interface IGPRasterGDBEnvTileSize { }
    public interface IGPRasterGDBEnvTileSizeType { }
    public interface IGPRasterLayer { }
    public interface IGPRasterLayerType { }
    public interface IGPRecordSet { }
    public interface IGPRecordSetType { }
    public interface IGPRepresentationLayerDomain { }
    public interface IGPResult { }
    public interface IGPResultOptions { }
    public interface IGPRouteDomain { }
    public interface IGPRouteIDFieldsDomain { }
    public interface IGPRouteMeasureEventDomain { }
    public interface IGPRouteMeasureEventProperties { }
    public interface IGPRouteMeasureEventPropertiesType { }
    public interface IGPServer { }
    public interface IGPServerSync { }
    public interface IGPServerTrackCancel { }
    public interface IGPSpatialReference { }
    public interface IGPSpatialReferenceType { }
    public interface IGPString { }
    public interface IGPStringType { }
    /// <summary>
    /// Implementers must supply AddToFIDSet. The signature fixes only an int object ID and no
    /// return value, so how duplicate or unknown IDs are handled depends on each implementing
    /// class.
    /// </summary>
    public interface IGPTableView
    {
        void AddToFIDSet(int oid);
    }
    public interface IGPTableViewType { }
    public interface IGPTablesDomain { }
    public interface IGPTerrainLayer { }
    public interface IGPTerrainLayerType { }
    public interface IGPTest { }
    public interface IGPTinLayer { }
    public interface IGPTinLayerType { }
    public interface IGPToolExtensionGen { }
    public interface IGPToolInfo { }
    public interface IGPToolInfos { }
    public interface IGPToolName { }
    public interface IGPToolbox { }
    public interface IGPToolboxEvents { }
    public interface IGPToolboxName { }
    public interface IGPTopologyLayer { }
    public interface IGPTopologyLayerType { }
    public interface IGPType { }
    public interface IGPVariant { }
    public interface IGPVariantType { }
    public interface IGPVirtualTableDomain { }
    public interface IGPXYDomainType { }
    public interface IGPZDomainType { }
    /// <summary>
    /// This declares no members. Nothing in this file inherits it.
    /// </summary>
    public interface IGeoProcessorSettings { }
    /// <summary>
    /// The Md interfaces are empty. MdProcess and MdVariable, below, extend IClone rather than
    /// IMdProcess or IMdVariable.
    /// </summary>
    public interface IMdDiagramProperties { }
    public interface IMdElement { }
    public interface IMdList { }
    public interface IMdModel { }
    public interface IMdProcess { }
    public interface IMdVariable { }
    public interface IToolboxWorkspaceExtension { }
    public interface IToolboxWorkspaceFactory { }
    /// <summary>
    /// This exposes only IClone through CoClass MdProcessClass.
    /// </summary>
    [CoClass(typeof(MdProcessClass))]
    public interface MdProcess : ESRI.ArcGIS.esriSystem.IClone { }
    [CoClass(typeof(MdVariableClass))]
    public interface MdVariable : ESRI.ArcGIS.esriSystem.IClone { }
    /// <summary>
    /// It extends ILayerFactory from Carto.
    /// </summary>
    [CoClass(typeof(ProcessLayerFactoryClass))]
    public interface ProcessLayerFactory : ESRI.ArcGIS.Carto.ILayerFactory { }
    /// <summary>
    /// This is the third path parser over IParseNameString.
    /// </summary>
    [CoClass(typeof(StandaloneCatalogPathParserClass))]
    public interface StandaloneCatalogPathParser : ESRI.ArcGIS.esriSystem.IParseNameString { }
    /// <summary>
    /// It extends Geodatabase IWorkspaceExtension, not the local empty IToolboxWorkspaceExtension.
    /// </summary>
    [CoClass(typeof(ToolboxWorkspaceExtensionClass))]
    public interface ToolboxWorkspaceExtension : ESRI.ArcGIS.Geodatabase.IWorkspaceExtension { }
    /// <summary>
    /// It extends IWorkspaceFactory, not the IWorkspaceFactory2 declared for this program or the
    /// local empty IToolboxWorkspaceFactory.
    /// </summary>
    [CoClass(typeof(ToolboxWorkspaceFactoryClass))]
    public interface ToolboxWorkspaceFactory : ESRI.ArcGIS.Geodatabase.IWorkspaceFactory { }
}
