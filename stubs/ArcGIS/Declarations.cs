// Stand-in declarations of ArcGIS types that the interop libraries (002, 003) reference: only the
// members they implement by name or call. Nothing here is called through COM.
using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.ArcMapUI;
using ESRI.ArcGIS.Carto;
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

namespace ESRI.ArcGIS.GISClient
{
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
    public interface IDETable { }
    public interface IDEWorkspace { }
    public interface IDataElement { }
    public interface IDataElementType { }
    public interface IDataset { }
    public interface IDatasetName { }
    public interface IEnumDatasetName { }
    public interface IEnumGPName { }
    public interface IEnumGPValue { }
    public interface IEnumTable { }
    public interface IGPChoiceList { }
    public interface IGPCodedValueDomain { }
    public interface IGPDataType { }
    public interface IGPDataTypeName { }
    public interface IGPDescribe { }
    public interface IGPDomain { }
    public interface IGPMessage { }
    public interface IGPMessages { }
    public interface IGPName { }
    public interface IGPValue
    {
        IGPDataType DataType { get; }
    }
    public interface IGPVariable
    {
        string Name{ get; set; }
    }
    public interface IGeometryDef { }
    public interface IGxFilterInfo { }
    public interface IIndexes { }
    public interface IMetadata { }
    public interface IRangeDomain { }
    public interface IRaster { }
    public interface IRasterDataset { }
    public interface ISQLPrivilege { }
    public interface ITin { }
    public interface IWorkspaceDataElements { }
    public interface IWorkspaceEdit { }
    public interface IWorkspaceExtension { }
    public interface IWorkspaceExtensionControl { }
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
        esriWorkspaceType WorkspaceType{ get; }
        bool Copy(IWorkspaceName WorkspaceName, string destinationFolder, out IWorkspaceName workspaceNameCopy);
        bool Move(IWorkspaceName WorkspaceName, string destinationFolder);
    }
    public interface IWorkspaceHelper { }
    public interface IWorkspaceName { }
    public enum esriDatasetType { }
    public enum esriFeatureType { }
    public enum esriMetadataSyncAction { }
    public enum esriWorkspaceType { }
}

namespace ESRI.ArcGIS.Geometry
{
    public interface ICompositeGeoTransformation { }
    public interface IEnvelope { }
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
    public interface IClone { }
    public interface IDocumentVersionSupportGEN { }
    public interface IEnumBSTR { }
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
        string Message{ get; set; }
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
    public enum esriArcGISVersion { }
    public enum esriAreaUnits { }
    public enum esriJobStatus { }
    public enum esriUnits { }
}
