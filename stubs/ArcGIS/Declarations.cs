// Stand-in declarations of ArcGIS types that the interop libraries (002, 003) reference: only the
// members they implement by name or call. Nothing here is called through COM.
using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.ArcMapUI;
using ESRI.ArcGIS.Carto;
using ESRI.ArcGIS.Catalog;
using ESRI.ArcGIS.DataSourcesFile;
using ESRI.ArcGIS.DataSourcesGDB;
using ESRI.ArcGIS.DataSourcesNetCDF;
using ESRI.ArcGIS.Display;
using ESRI.ArcGIS.Framework;
using ESRI.ArcGIS.GISClient;
using ESRI.ArcGIS.GeoDatabaseDistributed;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.Server;
using ESRI.ArcGIS.SystemUI;
using ESRI.ArcGIS.esriSystem;

// Named by a using directive only.
namespace ESRI.ArcGIS.DataSourcesRaster { internal static class NamespaceMarker { } }

// Named by a using directive only.
namespace ESRI.ArcGIS.GeoAnalyst { internal static class NamespaceMarker { } }

namespace ESRI.ArcGIS.Carto
{
    public interface IBasicMap { }
    public interface ILayerFactory { }
    public interface IRasterLayer { }
    public interface IStandaloneTable { }
}

namespace ESRI.ArcGIS.Catalog
{
    public interface IAGSObjectCreationProperties { }
    public interface IEnumGxObject { }
    public interface IGxAGSConnection { }
    public interface IGxCatalog { }
    public interface IGxCatalogEvents { }
    public interface IGxObject { }
    public interface IGxObjectFilter { }
    public interface IGxObjectFilterCollection { }
    public interface IGxSelection { }
    public interface IGxSelectionEvents { }
    public interface IQuery { }
    public enum esriFindDateOperator { }
    public enum esriFindDateType { }
    public enum esriFindEnvelopeOperator { }
    public enum esriFindFieldOperator { }
    public enum esriFindFieldType { }
}

namespace ESRI.ArcGIS.DataSourcesFile
{
    public interface IGPLayer { }
    public interface IGPLayerType { }
    public enum esriArcInfoItemType { }
    public enum esriCoverageFeatureClassType { }
    public enum esriFeatureClassTopology { }
}

namespace ESRI.ArcGIS.DataSourcesNetCDF
{
    public interface INetCDFWorkspace { }
}

namespace ESRI.ArcGIS.Display
{
    public interface IConnectionPoint { }
    public interface IConnectionPointContainer { }
    public interface IDisplayTransformation { }
    public interface IEnumConnectionPoints { }
    public interface IScreenDisplay { }
    public interface ITransformEvents { }
    /// <summary>
    /// This has no fields, unlike the ArcObjects tagRECT, which carries left, top, right and
    /// bottom.
    /// </summary>
    public struct tagRECT { }
}

namespace ESRI.ArcGIS.Framework
{
    public interface IComPropertyPage
    {
        void Deactivate();
        void Apply();
        void Cancel();
        int get_HelpContextID(int controlID);
        int Activate();
        bool Applies(ISet objects);
        void SetObjects(ISet objects);
        void Show();
        void Hide();
    }
    public interface IComPropertyPage2
    {
        string Title { get; set; }
        int Priority { get; set; }
        int Width { get; }
        int Height { get; }
        IComPropertyPageSite PageSite { set; }
        bool IsPageDirty { get; }
        string HelpFile { get; }
        int get_HelpContextID(int controlID);
        int Activate();
        void Deactivate();
        bool Applies(ISet objects);
        void SetObjects(ISet objects);
        void Show();
        void Hide();
        void Apply();
        void Cancel();
    }
    public interface IComPropertyPageSite { }
    public interface IPropertyPage { }
    public interface IPropertyPageContext { }
    public interface IPropertyPageSite { }
    public struct _RemotableHandle { }
    public struct tagMSG { }
    public struct tagPROPPAGEINFO { }
}

namespace ESRI.ArcGIS.GISClient
{
    public interface IAGSServerConnection { }
    public interface IAGSServerConnectionName { }
    public interface IAGSServerObject { }
    public interface IAGSServerObject2 { }
    public interface IServerObjectDescription { }
    public enum esriAGSConnectionType { }
}

namespace ESRI.ArcGIS.GeoDatabaseDistributed
{
    public interface IGDSData { }
    public enum esriGDSTransportType { }
}

namespace ESRI.ArcGIS.Geodatabase
{
    public interface IClass { }
    public interface IDEBrowseOptions { }
    public interface IDEDataset { }
    public interface IDEDatasetType { }
    public interface IDEGeoDataset { }
    public interface IDEGeoDatasetType { }
    public interface IDENetworkDataset { }
    public interface IDETable { }
    public interface IDEWorkspace { }
    public interface IDataElement { }
    public interface IDataElementType { }
    public interface IDataset { }
    public interface IDatasetContainer2 { }
    public interface IDatasetName { }
    public interface IEnumDatasetName { }
    public interface IEnumGPName { }
    public interface IEnumGPValue { }
    public interface IEnumTable { }
    public interface IEvaluatedNetworkAttribute { }
    public interface IFeatureClassName { }
    public interface IFeatureDataset { }
    public interface IFeatureDatasetName { }
    public interface IGPChoiceList { }
    public interface IGPCodedValueDomain { }
    public interface IGPDataType { }
    public interface IGPDataTypeName { }
    public interface IGPDescribe { }
    public interface IGPDomain { }
    public interface IGPMessage { }
    public interface IGPMessages { }
    public interface IGPName { }
    /// <summary>
    /// This declares only DataType. The ArcObjects IGPValue also has IsEmpty, Empty, GetAsText and
    /// SetAsText. Like every interface in this stub, it has no ComImport or Guid.
    /// </summary>
    public interface IGPValue
    {
        IGPDataType DataType { get; }
    }
    public interface IGPVariable
    {
        string Name { get; set; }
    }
    public interface IGeometryDef { }
    public interface IGxFilterInfo { }
    public interface IIndexes { }
    public interface IMetadata { }
    public interface INativeType { }
    public interface INetworkAttribute { }
    public interface INetworkDataset { }
    public interface INetworkEvaluator { }
    public interface IRangeDomain { }
    public interface IRaster { }
    public interface IRasterDataset { }
    public interface IRasterDef { }
    public interface IRasterStorageDef { }
    public interface IRelationshipClass { }
    public interface ISQLPrivilege { }
    public interface ITin { }
    public interface IWorkspaceDataElements { }
    public interface IWorkspaceEdit { }
    public interface IWorkspaceExtension { }
    public interface IWorkspaceExtensionControl { }
    /// <summary>
    /// This stands alone here. In ArcObjects, IWorkspaceFactory2 inherits IWorkspaceFactory and
    /// adds OpenFromString, which this stub lacks.
    /// </summary>
    public interface IWorkspaceFactory2
    {
        IWorkspace Open(IPropertySet ConnectionProperties, int hWnd);
        IWorkspace OpenFromFile(string fileName, int hWnd);
        IWorkspaceName Create(string parentDirectory, string Name, IPropertySet ConnectionProperties, int hWnd);
        bool ContainsWorkspace(string parentDirectory, IFileNames fileNames);
        IWorkspaceName GetWorkspaceName(string parentDirectory, IFileNames fileNames);
        UID GetClassID();
        bool IsWorkspace(string fileName);
        IPropertySet ReadConnectionPropertiesFromFile(string fileName);
        string get_WorkspaceDescription(bool plural);
        esriWorkspaceType WorkspaceType { get; }
        bool Copy(IWorkspaceName WorkspaceName, string destinationFolder, out IWorkspaceName workspaceNameCopy);
        bool Move(IWorkspaceName WorkspaceName, string destinationFolder);
    }
    public interface IWorkspaceHelper { }
    public interface IWorkspaceName { }
    public enum esriDatasetType { }
    public enum esriFeatureType { }
    public enum esriMetadataSyncAction { }
    public enum esriWorkspaceType { }
    /// <summary>
    /// This is an empty interface here, whereas ArcObjects declares rstPixelType as an enum of
    /// pixel types.
    /// </summary>
    public interface rstPixelType { }
}

namespace ESRI.ArcGIS.Geometry
{
    public interface ICompositeGeoTransformation { }
    public interface IEnvelope { }
    public interface IGeographicCoordinateSystem { }
    public interface IProjectedCoordinateSystem { }
    public interface IVerticalCoordinateSystem { }
}

namespace ESRI.ArcGIS.Server
{
    public interface IConfigurationFactory { }
    public interface IServerObject { }
    public interface IServerObjectAdmin { }
    public interface IServerObjectExtension { }
    public interface IServerObjectExtensionManager { }
}

namespace ESRI.ArcGIS.esriSystem
{
    public interface IArray { }
    public interface IArray2 { }
    /// <summary>
    /// This is empty in this stub. The ArcObjects IClone declares Clone, Assign, IsEqual and
    /// IsIdentical.
    /// </summary>
    public interface IClone { }
    public interface IDocumentVersionSupportGEN { }
    public interface IEnumBSTR { }
    public interface IExtension { }
    public interface IFileNames { }
    public interface IJobMessages { }
    public interface IJobTracker { }
    public interface ILog { }
    public interface ILogSupport { }
    public interface ILongArray { }
    public interface IName { }
    public interface IObjectActivate { }
    public interface IObjectConstruct { }
    public interface IParseNameString { }
    public interface IPersist
    {
        void GetClassID(out Guid pClassID);
    }
    /// <summary>
    /// This declares only GetClassID and does not inherit IPersist. The COM IPersistStream inherits
    /// IPersist and adds IsDirty, Load, Save and GetSizeMax.
    /// </summary>
    public interface IPersistStream
    {
        void GetClassID(out Guid pClassID);
    }
    public interface IProgressor { }
    public interface IPropertySet { }
    public interface IRequestHandler { }
    public interface IRequestHandler2
    {
        byte[] HandleBinaryRequest(ref byte[] request);
        string HandleStringRequest(string Capabilities, string request);
    }
    public interface IStepProgressor
    {
        string Message { get; set; }
        void Show();
        void Step();
        void Hide();
    }
    public interface IStream { }
    public interface IStringArray { }
    public interface ISupportErrorInfo { }
    public interface IXMLSerialize { }
    public interface IXMLSerializeData { }
    public interface IXMLVersionSupport { }
    public struct _ULARGE_INTEGER { }
    /// <summary>
    /// These enums have no members here, while the ArcObjects enums of these names define named
    /// values.
    /// </summary>
    public enum esriArcGISVersion { }
    public enum esriAreaUnits { }
    public enum esriJobStatus { }
    public enum esriUnits { }
}
