/*
 * Declares COM-imported geoprocessing interfaces for composite layers, type-filtered domains for
 * datasets, feature classes, coverage classes and fields, tile generation, custom tool extensions,
 * environments, extents and field-info tables. Each interface is bound to native COM by its Guid
 * and called through an IUnknown vtable, so the order of members inside each interface is the
 * calling contract. Several interfaces link to each other: IGPCustomToolHelper hands out an
 * IGPCustomTool, IGPEnvironmentImpl points at a parent IGPEnvironment, and IGPEnvironmentManager
 * adds, finds and reads values for IGPEnvironment objects.
 */
using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.Display;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.Carto;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.GISClient;

namespace ESRI.ArcGIS.Geoprocessing
{
    //INTERFACES

    [Guid("0BCC2E79-557E-4070-B876-F3928533830F"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPCompositeLayer
    {
        /// <summary>
        /// Add takes a layer object, but Remove takes an int position. Removing a layer therefore
        /// needs its index in the composite, not the layer reference.
        /// </summary>
        void Add([MarshalAs(UnmanagedType.Interface), In]ESRI.ArcGIS.DataSourcesFile.IGPLayer pGPLayer);
        void Remove([In]int Index);
        void Clear();
    }

    /// <summary>
    /// The Guid is the identity used in QueryInterface, so changing it makes casts from native
    /// objects fail. Because the interface is InterfaceIsIUnknown, reordering, inserting or
    /// deleting members shifts vtable slots and calls the wrong native method.
    /// </summary>
    [Guid("197512A0-CD81-11D5-9339-0080C71A3226"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPCoverageFeatureClassDomain
    {
        /// <summary>
        /// AddType and DeleteType take a coverage class enum. The dataset, feature-class and field
        /// domain interfaces below repeat this AddType, DeleteType and MakeList shape with their
        /// own enum types.
        /// </summary>
        void AddType([In]ESRI.ArcGIS.DataSourcesFile.esriCoverageFeatureClassType Type);
        void DeleteType([In]ESRI.ArcGIS.DataSourcesFile.esriCoverageFeatureClassType Type);
        [return: MarshalAs(UnmanagedType.Interface)]
        IArray MakeList([MarshalAs(UnmanagedType.Interface), In]IGPValue pValue);
        /// <summary>
        /// Bools without MarshalAs use the COM interop default, VARIANT_BOOL. A native side that
        /// expects a 4-byte BOOL would need an explicit MarshalAs here.
        /// </summary>
        void SetTopologyFilter([In]bool filter, [In]ESRI.ArcGIS.DataSourcesFile.esriFeatureClassTopology Type);
    }

    [Guid("FCE175FA-BC70-4973-9A8D-15B1ED8435A1"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPCreateTiles
    {
        void CreateTiles([MarshalAs(UnmanagedType.Interface), In]IArray pInputs);
        /// <summary>
        /// Unlike CreateTiles, this overload also takes a double ratio alongside the same array of
        /// inputs.
        /// </summary>
        void CreateTilesByPercentage([MarshalAs(UnmanagedType.Interface), In]IArray pInputs, [In]double ratio);
        void Reset();
        /// <summary>
        /// GetNextTile takes no argument, so whatever position it advances through is held inside
        /// the native object, between Reset and the CreateTiles calls on that same instance.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.IEnvelope GetNextTile();
    }

    [Guid("BB8CA73D-A50C-4E28-B198-28985A81DBEE"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPCustomTool
    {
        /// <summary>
        /// The property has both a getter and a setter, each marshalled as an interface pointer.
        /// IGPCustomToolGen below exposes only a getter for a different extension type.
        /// </summary>
        [DispId(1610678272)]
        IGPToolExtension ToolExtension { [return: MarshalAs(UnmanagedType.Interface)] get; [param: MarshalAs(UnmanagedType.Interface), In] set; }
    }

    [Guid("5628D7E4-D193-4CE3-A55E-9C94B66C4181"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPCustomToolGen
    {
        [DispId(1610678272)]
        IGPToolExtensionGen ToolExtensionGen { [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    [Guid("90DD4F44-D116-4906-B69A-747AFC24C7BD"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPCustomToolHelper
    {
        /// <summary>
        /// This interface is read-only. It only returns the IGPCustomTool, whose ToolExtension can
        /// then be set.
        /// </summary>
        [DispId(1610678272)]
        IGPCustomTool CustomTool { [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    [Guid("98FD17FD-0943-4513-B097-5AF3D06B6B39"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPDatasetDomain
    {
        void AddType([In]ESRI.ArcGIS.Geodatabase.esriDatasetType Type);
        void DeleteType([In]ESRI.ArcGIS.Geodatabase.esriDatasetType Type);
        [return:MarshalAs(UnmanagedType.Interface)]
        IArray MakeList([MarshalAs(UnmanagedType.Interface), In]IGPValue pValue);
        /// <summary>
        /// The two bool arguments are marshalled independently, and the second is named Type
        /// despite being a bool.
        /// </summary>
        void SetVersionedFilter([In]bool filter, [In]bool Type);
        void SetCanVersionFilter([In]bool filter, [In]bool Type);
    }

    [Guid("6D214B1D-D469-4EE1-8837-6427C2FFEB14"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPDefaultNameList
    {
        void RemoveAllOutputNames();
        /// <summary>
        /// Names cross as BSTRs. CheckOutputName returns a bool marshalled as VARIANT_BOOL.
        /// </summary>
        void AddOutputName([MarshalAs(UnmanagedType.BStr), In]string Name);
        void RemoveOutputName([MarshalAs(UnmanagedType.BStr), In]string Name);
        bool CheckOutputName([MarshalAs(UnmanagedType.BStr), In]string Name);
    }

    [Guid("3A1F9B59-74E8-41C2-BAE6-58CFB635F061"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPEnvelope
    {
        /// <summary>
        /// The argument order is XMin, YMin, XMax, YMax, not the two corners as x,y pairs. For
        /// example, SetCoords(0, 0, 10, 5) gives x from 0 to 10 and y from 0 to 5.
        /// </summary>
        void SetCoords([In]double XMin, [In]double YMin, [In]double XMax, [In]double YMax);
    }

    [Guid("5547046F-7777-4AB6-B52D-A7E76C824C6F"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPEnvironment
    {
        /// <summary>
        /// AddDependency takes an environment by name as a BSTR, not an IGPEnvironment reference.
        /// </summary>
        void AddDependency([MarshalAs(UnmanagedType.BStr), In]string Name);
    }

    [Guid("88F22DF4-DF9C-4EAD-8A22-7878AEA615FE"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPEnvironmentImpl
    {
        [DispId(1610678272)]
        ESRI.ArcGIS.Geoprocessing.IGPEnvironment Parent { [return: MarshalAs(UnmanagedType.Interface)] get; [param: MarshalAs(UnmanagedType.Interface), In] set; }

        [return: MarshalAs(UnmanagedType.Interface)]
        ESRI.ArcGIS.Geodatabase.IGPValue GetValue();
    }

    [Guid("91C2EDF4-6E2C-43F5-B526-E1A94F6615AA"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPEnvironmentManager
    {
        void AddEnvironment([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.Geoprocessing.IGPEnvironment env);

        void RemoveEnvironment([In, MarshalAs(UnmanagedType.Interface)]ESRI.ArcGIS.Geoprocessing.IGPEnvironment env);
        void SubstituteEnvironments([MarshalAs(UnmanagedType.Interface), In]IArray pParams);
        void RemoveEnvironments();
        /// <summary>
        /// This return attribute applies to GetEnvironments, because the blank lines in between do
        /// not detach it from the method.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]

        IArray GetEnvironments();

        [return: MarshalAs(UnmanagedType.Interface)]
        IArray GetLocalEnvironments();

        [return: MarshalAs(UnmanagedType.Interface)]
        ESRI.ArcGIS.Geoprocessing.IGPEnvironment FindEnvironment([MarshalAs(UnmanagedType.BStr), In]string Name);

        /// <summary>
        /// UnmanagedType.Struct marshals the object as a VARIANT. The CLR value passed must
        /// therefore be convertible to a VARIANT, and GetEnvVariant returns its result the same
        /// way.
        /// </summary>
        void PutEnvVariant([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPEnvironment env, [In, MarshalAs(UnmanagedType.Struct)] object Value);

        [return: MarshalAs(UnmanagedType.Struct)]
        object GetEnvVariant([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geoprocessing.IGPEnvironment env);
    }

    [Guid("AC621F7A-3033-4321-B1E3-C86A8E3E026F"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPExtent
    {
        /// <summary>
        /// Both trailing parameters are Optional ref objects marshalled as VARIANTs, so the native
        /// method receives them by reference.
        /// </summary>
        void SetExtent([In]esriGPExtentEnum envType, [Optional, In, MarshalAsAttribute(UnmanagedType.Struct)] ref Object extentProvider, [Optional, In, MarshalAsAttribute(UnmanagedType.Struct)] ref Object snapRasterData);
        /// <summary>
        /// The envelope comes back as the return value and the extent kind comes back through the
        /// out parameter, so callers get both from one call.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        ESRI.ArcGIS.Geometry.IEnvelope GetExtent(out esriGPExtentEnum envType);
    }

    [Guid("ABA2A43C-AEA0-4C46-AF5D-CD47BEA03277"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPFeatureClassDomain
    {
        void AddType([In]ESRI.ArcGIS.Geometry.esriGeometryType Type);
        void DeleteType([In]ESRI.ArcGIS.Geometry.esriGeometryType Type);
        [return: MarshalAs(UnmanagedType.Interface)]
        IArray MakeList([MarshalAs(UnmanagedType.Interface), In]IGPValue pValue);
        void SetIndexFilter([In]bool filter, [In]bool Type);
        void SetHasMsFilter([In]bool filter, [In]bool IncludeHasMs);
        void SetHasZsFilter([In]bool filter, [In]bool IncludeHasZs);
        /// <summary>
        /// The indexed property is declared as a plain get_FeatureType method taking an int. C#
        /// callers therefore call it as a method rather than with indexer syntax.
        /// </summary>
        ESRI.ArcGIS.Geodatabase.esriFeatureType get_FeatureType([In]int Index);
        void AddFeatureType([In]ESRI.ArcGIS.Geodatabase.esriFeatureType Type);

        void DeleteFeatureType([In]ESRI.ArcGIS.Geodatabase.esriFeatureType Type);
    }

    // This interface makes it easier for VB to set the fidset of a feature layer
    // that is used as input to a tool.
    [Guid("067B4F1A-9064-4C95-AAEA-61598683C1DF"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPFeatureLayer
    {
        /// <summary>
        /// Each call takes one int object ID, so several features need one call per ID.
        /// </summary>
        void AddToFIDSet([In] int oid);
    }

    [Guid("638026F2-F9C4-4A39-A6C6-6932A0D51FE3"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPFieldDomain
    {
        void AddType([In]ESRI.ArcGIS.Geodatabase.esriFieldType Type);
        void DeleteType([In]ESRI.ArcGIS.Geodatabase.esriFieldType Type);
        [return: MarshalAs(UnmanagedType.Interface)]
        IArray MakeList([MarshalAs(UnmanagedType.Interface), In]IGPValue pValue);
        void SetIndexFilter([In]bool filter, [In]bool Type);
        /// <summary>
        /// The key and exclude field lists each pair an indexed getter with Add by name and Remove
        /// by int index. This matches the Add/Remove split in IGPCompositeLayer.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_KeyField([In]int Index);
        void AddKeyField([MarshalAs(UnmanagedType.BStr), In]string Name);
        void RemoveKeyField([In]int Index);
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ExcludeField([In]int Index);
        void AddExcludeField([MarshalAs(UnmanagedType.BStr), In]string Name);
        void RemoveExcludeField([In]int Index);
    }

    [Guid("B4893C59-ECE5-4B2D-AB4A-540ABC813789"), ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown), TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGPFieldInfo
    {
        /// <summary>
        /// Initialize takes both a table and a workspace, while Merge below takes only a table.
        /// </summary>
        void Initialize([MarshalAs(UnmanagedType.Interface), In]ESRI.ArcGIS.Geodatabase.IDETable Table, [MarshalAs(UnmanagedType.Interface), In]ESRI.ArcGIS.Geodatabase.IDEWorkspace Workspace);
        void Merge([MarshalAs(UnmanagedType.Interface), In]ESRI.ArcGIS.Geodatabase.IDETable Table);
        void RemoveAll();
        /// <summary>
        /// AddField carries two ints' worth of meaning through fieldIndex plus two names, a
        /// visibility flag and a split rule. The Get and Set methods below read and write these
        /// same five attributes per entry.
        /// </summary>
        void AddField([In]int fieldIndex, [MarshalAs(UnmanagedType.BStr), In]string fieldName, [MarshalAs(UnmanagedType.BStr), In]string newFieldName, [In]bool Visible, [In]esriGPFieldInfoSplitRule split);
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetFieldName([In]int Index);
        /// <summary>
        /// Index selects an entry in this list, while fieldIndex is a value stored on that entry.
        /// For example, SetFieldIndex(0, 7) stores 7 on the first entry.
        /// </summary>
        int GetFieldIndex([In]int Index);
        bool GetNamingError([In]int Index);
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetNewName([In]int Index);
        esriGPFieldInfoSplitRule GetSplitRule([In]int Index);
        bool GetVisible([In]int Index);
        void SetFieldName([In]int Index, [MarshalAs(UnmanagedType.BStr), In]string Name);
        void SetFieldIndex([In]int Index, [In]int fieldIndex);
        void SetNamingError([In]int Index, [In]bool error);
        void SetNewName([In]int Index, [MarshalAs(UnmanagedType.BStr), In]string Name);
        void SetSplitRule([In]int Index, [In]esriGPFieldInfoSplitRule split);
        void SetVisible([In]int Index, [In]bool Visible);
        void RemoveField([In]int Index);
        /// <summary>
        /// The three Find methods each return an int and look up an entry by old name, new name or
        /// stored fieldIndex respectively.
        /// </summary>
        int FindFieldByName([MarshalAs(UnmanagedType.BStr), In]string fieldName);
        int FindFieldByNewName([MarshalAs(UnmanagedType.BStr), In]string fieldName);
        int FindFieldByIndex([In]int fieldIndex);
    }
}
