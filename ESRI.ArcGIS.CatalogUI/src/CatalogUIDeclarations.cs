// Types that this library uses and no other file declares: the coclass interfaces and the
// interfaces its classes implement.
using System;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Each interface here pairs with the class named in its CoClass attribute and adds no members,
    /// so it exposes exactly what its base interface declares; for this one that is IPropertyPage.
    /// This one has CoClass but not ComImport, and C# allows new on an interface only when both
    /// attributes are present. It therefore serves as a type name for references and casts, not as
    /// a way to create the page.
    /// </summary>
    [CoClass(typeof(AGSMapParameterPageClass))]
    public interface AGSMapParameterPage : ESRI.ArcGIS.Framework.IPropertyPage { }
    /// <summary>
    /// Because this interface has both ComImport and CoClass, C# accepts new
    /// AGSObjectAdminDialog(), which creates an AGSObjectAdminDialogClass and returns it typed as
    /// this interface. The Guid gives the interface its COM identity for casts and calls.
    /// </summary>
    [ComImport, Guid("CAC7E0E9-BDE5-4A18-A18F-92B6B0BF86F4"), CoClass(typeof(AGSObjectAdminDialogClass))]
    public interface AGSObjectAdminDialog : IAGSObjectAdminDialog { }
    [CoClass(typeof(AddAGSServerPageClass))]
    public interface AddAGSServerPage : ESRI.ArcGIS.Framework.IPropertyPage { }
    [ComImport, Guid("F54484AF-D0BF-4407-8A52-342212299D0F"), CoClass(typeof(AttributesEditContextClass))]
    public interface AttributesEditContext : IAttributesEditContext { }
    [CoClass(typeof(CatalogSearchEngineClass))]
    public interface CatalogSearchEngine : ISearchEngine { }
    [CoClass(typeof(FeatureClassRepresentationsPageClass))]
    public interface FeatureClassRepresentationsPage : ESRI.ArcGIS.Framework.IPropertyPage { }
    /// <summary>
    /// This interface and FeatureDatasetDialog below have the same Guid and the same base
    /// interface, and differ only in their CoClass target. To COM they are one interface identity,
    /// while new on each creates a different class.
    /// </summary>
    [ComImport, Guid("6EDC31DD-E3AD-11D2-99C1-0000F80372B4"), CoClass(typeof(FeatureDatasetDefDialogClass))]
    public interface FeatureDatasetDefDialog : IFeatureDatasetDialog { }
    [ComImport, Guid("6EDC31DD-E3AD-11D2-99C1-0000F80372B4"), CoClass(typeof(FeatureDatasetDialogClass))]
    public interface FeatureDatasetDialog : IFeatureDatasetDialog { }
    [CoClass(typeof(FileSystemQueryClass))]
    public interface FileSystemQuery : ESRI.ArcGIS.Catalog.IQuery { }
    [CoClass(typeof(GxContentsViewClass))]
    public interface GxContentsView : ESRI.ArcGIS.Catalog.IGxCatalogEvents { }
    [CoClass(typeof(GxContentsViewColumnClass))]
    public interface GxContentsViewColumn : IGxContentsViewColumn { }
    [CoClass(typeof(GxContentsViewPageClass))]
    public interface GxContentsViewPage : ESRI.ArcGIS.Framework.IPropertyPage { }
    [CoClass(typeof(GxDataGraphViewClass))]
    public interface GxDataGraphView : IGxView { }
    [ComImport, Guid("EAB9CE29-E777-11D1-AEE7-080009EC734B"), CoClass(typeof(GxDialogClass))]
    public interface GxDialog : IGxDialog { }
    [CoClass(typeof(GxDocumentationViewClass))]
    public interface GxDocumentationView : IGxView { }
    [CoClass(typeof(GxFileFilterDefinitionPageClass))]
    public interface GxFileFilterDefinitionPage : ESRI.ArcGIS.Framework.IPropertyPage { }
    [CoClass(typeof(GxGeographicViewClass))]
    public interface GxGeographicView : IGxView { }
    /// <summary>
    /// These twelve interfaces declare no members and no COM attributes, so they act only as .NET
    /// type names. IGxContentsViewColumn and INetworkConfiguration are the bases of coclass
    /// interfaces in this file.
    /// </summary>
    public interface IAGSSOEParameterPage { }
    public interface IArcIMSQuery { }
    public interface IEditEvaluatorContext { }
    public interface IFindDialogSettings { }
    public interface IGxContentsViewColumn { }
    public interface IGxGeographicView { }
    public interface IGxTableView { }
    public interface IMetadataEvents_Event { }
    public interface INetworkConfiguration { }
    public interface INetworkDirectionConfiguration { }
    public interface INetworkElevationConfiguration { }
    public interface ISearchEngineEvents_Event { }
    [CoClass(typeof(KmlParamPageClass))]
    public interface KmlParamPage : ESRI.ArcGIS.Framework.IPropertyPage { }
    [CoClass(typeof(MapServerObjectPropPageClass))]
    public interface MapServerObjectPropPage : ESRI.ArcGIS.Framework.IPropertyPage { }
    [CoClass(typeof(MetadataExtensionClass))]
    public interface MetadataExtension : ESRI.ArcGIS.esriSystem.IExtension { }
    [CoClass(typeof(MetadataServiceEngineClass))]
    public interface MetadataServiceEngine : ESRI.ArcGIS.Display.IConnectionPointContainer { }
    [CoClass(typeof(NetworkConfigurationClass))]
    public interface NetworkConfiguration : INetworkConfiguration { }
    /// <summary>
    /// NetworkConstantEvaluatorEditor, NetworkFieldEvaluatorEditor and NetworkScriptEvaluatorEditor
    /// share one Guid and the base IEvaluatorEditor. A cast to any of the three therefore asks COM
    /// for the same interface, whichever class created the object.
    /// </summary>
    [ComImport, Guid("23B61A91-0F9E-46A7-B3C5-FE5484F323B8"), CoClass(typeof(NetworkConstantEvaluatorEditorClass))]
    public interface NetworkConstantEvaluatorEditor : IEvaluatorEditor { }
    [CoClass(typeof(NetworkDatasetDialogClass))]
    public interface NetworkDatasetDialog : INetworkDatasetDialog { }
    [CoClass(typeof(NetworkDirectionsShieldsPageClass))]
    public interface NetworkDirectionsShieldsPage : ESRI.ArcGIS.Framework.IPropertyPage { }
    [ComImport, Guid("23B61A91-0F9E-46A7-B3C5-FE5484F323B8"), CoClass(typeof(NetworkFieldEvaluatorEditorClass))]
    public interface NetworkFieldEvaluatorEditor : IEvaluatorEditor { }
    [ComImport, Guid("23B61A91-0F9E-46A7-B3C5-FE5484F323B8"), CoClass(typeof(NetworkScriptEvaluatorEditorClass))]
    public interface NetworkScriptEvaluatorEditor : IEvaluatorEditor { }
    [CoClass(typeof(SpatialReferenceDialogClass))]
    public interface SpatialReferenceDialog : ISpatialReferenceDialog { }
    [CoClass(typeof(SubtypesPropertyPageClass))]
    public interface SubtypesPropertyPage : ESRI.ArcGIS.Framework.IPropertyPage { }
}
