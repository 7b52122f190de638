/*
 * Wraps a creatable COM class that holds a geoprocessing field-info value. Every member is an
 * extern stub that the runtime's COM interop implements, so each call is forwarded to the COM
 * object created from the Guid, no state lives in C#, and a failing HRESULT surfaces as an
 * exception. Callers reach it through the implemented interfaces: text round trip and empty
 * checks, a per-entry table addressed by an integer Index, copying and comparison, and persistence
 * to XML or a stream. Per-entry getters and setters come in matching pairs that take the same
 * Index, so a value written through one is read back through the other.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;

  /// <summary>
  /// With ComImport, `new GPFieldInfoClass()` creates the COM object registered under this Guid.
  /// ClassInterfaceType.None means no class interface is generated, so the members are reached
  /// through the listed interfaces. FCanCreate marks the class as creatable.
  /// </summary>
  [Guid("2ECE5CD7-8567-44C7-A6A3-C86FAF2B5550")]
  [ClassInterface(ClassInterfaceType.None)]
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [ComImport()]
  public class GPFieldInfoClass : GPFieldInfo, ESRI.ArcGIS.Geodatabase.IGPValue, IGPFieldInfo, IGPFieldInfo2, IGPFieldInfo3, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
  {
    #region GPFieldInfo (IClone) Members

    /// <summary>
    /// The new object comes back as an interface pointer typed IClone, so callers must cast it to
    /// IGPFieldInfo or another implemented interface before using the field-info members.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

    /// <summary>
    /// src is marshaled in only, as an interface pointer, so it must be a COM-visible object that
    /// implements IClone, such as another instance of this class.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

    /// <summary>
    /// IsEqual and IsIdentical take the same kind of argument. They are separate calls, so a caller
    /// must pick the comparison it needs and not treat the two results as interchangeable.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

    #endregion

    #region GPFieldInfo (IGPFieldInfo) Members

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern bool IsEmpty();

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Empty();

    /// <summary>
    /// The string comes back as a BSTR, which the interop marshaler converts to a managed string
    /// and then frees.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string GetAsText();

    /// <summary>
    /// The result comes back as an IGPMessage object rather than a bool, so a caller has to inspect
    /// the returned message to learn how the text was handled.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In, MarshalAs(UnmanagedType.BStr)] string text);

    /// <summary>
    /// Takes both a table and a workspace, while Merge below takes only a table. Each argument goes
    /// in as a COM interface pointer.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Initialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDETable Table, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDEWorkspace Workspace);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Merge([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDETable Table);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void RemoveAll();

    /// <summary>
    /// The arguments set one entry's stored field index, field name, new name, visibility and split
    /// rule. The Get/Set pairs below read and rewrite these same attributes by Index, so an entry
    /// added here can be adjusted later without removing it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void AddField([In] int fieldIndex, [In, MarshalAs(UnmanagedType.BStr)] string fieldName, [In, MarshalAs(UnmanagedType.BStr)] string newFieldName, [In] bool Visible, [In] esriGPFieldInfoSplitRule split);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string GetFieldName([In] int Index);

    /// <summary>
    /// Index selects an entry in this object, while fieldIndex in AddField, SetFieldIndex and
    /// FindFieldByIndex is a separate int stored with each entry. Passing one where the other is
    /// expected reaches a different entry.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern int GetFieldIndex([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern bool GetNamingError([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string GetNewName([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern ESRI.ArcGIS.Geoprocessing.esriGPFieldInfoSplitRule GetSplitRule([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern bool GetVisible([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetFieldName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Name);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetFieldIndex([In] int Index, [In] int fieldIndex);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetNamingError([In] int Index, [In] bool error);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetNewName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Name);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetSplitRule([In] int Index, [In] ESRI.ArcGIS.Geoprocessing.esriGPFieldInfoSplitRule split);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetVisible([In] int Index, [In] bool Visible);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void RemoveField([In] int Index);

    /// <summary>
    /// The three lookups search by original name, new name or stored fieldIndex, and each returns
    /// an int.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern int FindFieldByName([In, MarshalAs(UnmanagedType.BStr)] string fieldName);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern int FindFieldByNewName([In, MarshalAs(UnmanagedType.BStr)] string fieldName);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern int FindFieldByIndex([In] int fieldIndex);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern ESRI.ArcGIS.Geoprocessing.esriGPFieldMapMergeRule GetMergeRule([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetMergeRule([In] int Index, [In] ESRI.ArcGIS.Geoprocessing.esriGPFieldMapMergeRule Merge);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string GetJoinDelimiter([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetJoinDelimiter([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string delimiter);

    /// <summary>
    /// Both positions come back through out parameters in start, end order, which is the order
    /// SetTextPos takes them.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void GetTextPos([In] int Index, out int start, out int end);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetTextPos([In] int Index, [In] int start, [In] int end);
    
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string GetAliasName([In] int Index);
    
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetAliasName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Alias);
    #endregion

    #region GPFieldInfo (ESRI.ArcGIS.Geodatabase._IGPValue) Members

    /// <summary>
    /// The property has only a getter, so the data type can be read through IGPValue but never
    /// assigned from C#.
    /// </summary>
    public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [return: MarshalAs(UnmanagedType.Interface)]
      get;
    }

    #endregion

    #region GPFieldInfo (ESRI.ArcGIS.System._IXMLSerialize) Members

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

    #endregion

    #region GPFieldInfo (ESRI.ArcGIS.System._IPersistStream) Members

    /// <summary>
    /// The class ID is returned through an out Guid rather than as a return value, following the
    /// IPersist signature.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void GetClassID(out System.Guid pClassID);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void IsDirty();

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);

    /// <summary>
    /// fClearDirty is an int that stands for a Win32 BOOL, so any nonzero value means true and zero
    /// means false.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);

    /// <summary>
    /// The size comes back through an out _ULARGE_INTEGER struct rather than a managed long.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

    #endregion
  }
}
