using System;
using System.Runtime.InteropServices;


namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
    /// Represents a geoprocessing tool name in a geoprocessing toolbox.
    /// </summary>
    [Guid("17e32382-8d63-4438-bbaf-d3c3a66918b0")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPToolNameClass : GPToolName,
		ESRI.ArcGIS.esriSystem.IName,
		ESRI.ArcGIS.Geodatabase.IDatasetName,
		IGPToolName,
		ESRI.ArcGIS.esriSystem.IPersistStream,
		ESRI.ArcGIS.esriSystem.IXMLSerialize
	{
		#region IName Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IName"/>
		/// </summary>
		public virtual extern string NameString {[return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IName"/>
		/// </summary>
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object Open();
		#endregion

		#region IDatasetName Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern string Name {[return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.esriDatasetType Type {get;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern string Category {[return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IWorkspaceName WorkspaceName {[return: MarshalAs(UnmanagedType.Interface)] get; [param: In, MarshalAs(UnmanagedType.Interface)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IEnumDatasetName SubsetNames {[return: MarshalAs(UnmanagedType.Interface)] get;}

		#endregion

		#region IPersistStream Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void GetClassID(out System.Guid pClassID);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void IsDirty();
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion

		#region IXMLSerialize Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IXMLSerialize"/>
		/// </summary>
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IXMLSerialize"/>
		/// </summary>
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion
	}
	/// <summary>
    /// Represents a geoprocessing toolbox name.
    /// </summary>
    [Guid("fdf8deb2-eb91-479d-a410-854ba8ef6349")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPToolboxNameClass : GPToolboxName,
		ESRI.ArcGIS.esriSystem.IName,
		ESRI.ArcGIS.Geodatabase.IDatasetName,
		IGPToolboxName,
		ESRI.ArcGIS.Geodatabase.ISQLPrivilege,
		ESRI.ArcGIS.esriSystem.IPersistStream,
		ESRI.ArcGIS.esriSystem.IXMLSerialize
	{
		#region IName Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IName"/>
		/// </summary>
		public virtual extern string NameString {[return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IName"/>
		/// </summary>
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object Open();
		#endregion

		#region IDatasetName Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern string Name {[return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.esriDatasetType Type {get;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern string Category {[return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IWorkspaceName WorkspaceName {[return: MarshalAs(UnmanagedType.Interface)] get; [param: In, MarshalAs(UnmanagedType.Interface)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDatasetName"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IEnumDatasetName SubsetNames {[return: MarshalAs(UnmanagedType.Interface)] get;}

		#endregion

		#region ISQLPrivilege Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.ISQLPrivilege"/>
		/// </summary>
		public virtual extern int SQLPrivileges {get;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.ISQLPrivilege"/>
		/// </summary>
		public virtual extern void Grant([In, MarshalAs(UnmanagedType.BStr)] string UserName, [In] int privileges, [In] bool withGrant);
		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.ISQLPrivilege"/>
		/// </summary>
		public virtual extern void Revoke([In, MarshalAs(UnmanagedType.BStr)] string UserName, [In] int privileges);
		#endregion

		#region IPersistStream Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void GetClassID(out System.Guid pClassID);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void IsDirty();
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion

		#region IXMLSerialize Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IXMLSerialize"/>
		/// </summary>
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IXMLSerialize"/>
		/// </summary>
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion
	}
	/// <summary>
    /// Represents the geoprocessing value of a topology layer.
    /// </summary>
    [Guid("c17d7148-66e8-498d-855b-6c5d352ef69a")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class GPTopologyLayerClass : GPTopologyLayer,
		IGPTopologyLayer,
		ESRI.ArcGIS.DataSourcesFile.IGPLayer,
		ESRI.ArcGIS.Geodatabase.IDEGeoDataset,
		ESRI.ArcGIS.Geodatabase.IGPValue,
		ESRI.ArcGIS.Geodatabase.IGPDescribe,
		ESRI.ArcGIS.esriSystem.IXMLSerialize,
		ESRI.ArcGIS.esriSystem.IClone,
		ESRI.ArcGIS.esriSystem.IPersistStream
	{
		#region IGPLayer Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.DataSourcesFile.IGPLayer"/>
		/// </summary>
		public virtual extern string NameString {[return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] set;}

		#endregion

		#region IGPLayer Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.DataSourcesFile.IGPLayer"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geometry.IEnvelope AreaOfInterest {[return: MarshalAs(UnmanagedType.Interface)] get; [param: In, MarshalAs(UnmanagedType.Interface)] set;}
		/// <summary> <b /><see cref="ESRI.ArcGIS.DataSourcesFile.IGPLayer"/>
		/// </summary>
		public virtual extern void SetAOICoords([In] double xMin, [In] double yMin, [In] double xMax, [In] double yMax);

		#endregion

		#region IDEGeoDataset Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDEGeoDataset"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IDataElement DataElement {[return: MarshalAs(UnmanagedType.Interface)] get; [param: In, MarshalAs(UnmanagedType.Interface)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDEGeoDataset"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geometry.IEnvelope Extent {[return: MarshalAs(UnmanagedType.Interface)] get; [param: In, MarshalAs(UnmanagedType.Interface)] set;}

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IDEGeoDataset"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geometry.ISpatialReference SpatialReference {[return: MarshalAs(UnmanagedType.Interface)] get; [param: In, MarshalAs(UnmanagedType.Interface)] set;}
		#endregion

		#region IGPValue Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IGPValue"/>
		/// </summary>
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType {[return: MarshalAs(UnmanagedType.Interface)] get;}
		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IGPValue"/>
		/// </summary>
		public virtual extern bool IsEmpty();
		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IGPValue"/>
		/// </summary>
		public virtual extern void Empty();
		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IGPValue"/>
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsText();
		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IGPValue"/>
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In, MarshalAs(UnmanagedType.BStr)] string text);
		#endregion

		#region IGPDescribe Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.Geodatabase.IGPDescribe"/>
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object Describe([In, MarshalAs(UnmanagedType.BStr)] string Name);
		#endregion

		#region IXMLSerialize Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IXMLSerialize"/>
		/// </summary>
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IXMLSerialize"/>
		/// </summary>
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion

		#region IClone Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IClone"/>
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IClone"/>
		/// </summary>
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IClone"/>
		/// </summary>
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IClone"/>
		/// </summary>
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
		#endregion

		#region IPersistStream Members

		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void GetClassID(out System.Guid pClassID);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void IsDirty();
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
		/// <summary> <b /><see cref="ESRI.ArcGIS.esriSystem.IPersistStream"/>
		/// </summary>
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion
	}
}
