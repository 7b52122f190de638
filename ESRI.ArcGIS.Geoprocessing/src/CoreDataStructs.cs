/*
 * Declares two COM-imported wrapper classes. No member has a managed body: every accessor and
 * method is extern with InternalCall, so the runtime forwards each call to the COM object that the
 * class GUID creates, and all behaviour lives on that side. GPMultiValueTypeNameClass combines
 * name members (NameString, Open), descriptive metadata with a Factory reference, and two
 * persistence routes: a binary stream through GetClassID, Load, Save and GetSizeMax, and XML
 * through Serialize and Deserialize. GPNetCDFWorkspaceClass accepts a NetCDF workspace only
 * through Initialize. Its other eleven methods take variable, dimension or attribute names and
 * integer indexes, and return lists, sizes or VARIANT values.
 */
using System;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
  /// <summary>
  /// ComImport makes new instances come from COM, using the Guid below as the class id. TypeLibType
  /// 2 is the FCanCreate flag, and ClassInterface 0 is ClassInterfaceType.None, so no automatic
  /// class interface is generated. Callers reach members through the listed interfaces or through
  /// these public externs.
  /// </summary>
  [System.Runtime.InteropServices.ComImport]
  [System.Runtime.InteropServices.TypeLibType(((short)(2)))]
  [System.Runtime.InteropServices.Guid("35DE3370-678E-40FB-9B7E-FFAF08224B99")]
  [System.Runtime.InteropServices.ClassInterface(((short)(0)))]
  public class GPMultiValueTypeNameClass : ESRI.ArcGIS.Geoprocessing.GPMultiValueTypeName, ESRI.ArcGIS.esriSystem.IName, ESRI.ArcGIS.Geodatabase.IGPName, ESRI.ArcGIS.Geodatabase.IGPDataTypeName, ESRI.ArcGIS.Geoprocessing.IGPMultiValueDataTypeName, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.esriSystem.IXMLSerialize
  {
    /// <summary>
    /// Every string in this class crosses the boundary as a COM BSTR in both directions, and the
    /// setter marks its value In only. A change to the MarshalAs attributes would break the call
    /// contract with the COM side.
    /// </summary>
    public virtual extern string NameString
    {
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      get;
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [param: System.Runtime.InteropServices.In()]
      [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      set;
    }

    /// <summary>
    /// The result is marshalled as a raw IUnknown and handed back as object, so the caller must
    /// cast it to whatever interface it expects; this signature fixes no concrete type.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
    public virtual extern object Open();

    /// <summary>
    /// Name, DisplayName, Description and Category all share the same BSTR get/set pattern. Each
    /// one reads or writes a single string held by the COM object, with no managed caching in
    /// between.
    /// </summary>
    public virtual extern string Name
    {
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      get;
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [param: System.Runtime.InteropServices.In()]
      [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      set;
    }

    /// <summary>
    /// A separate string from Name. Setting one leaves the other untouched unless the COM side
    /// links them, which this code does not show.
    /// </summary>
    public virtual extern string DisplayName
    {
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      get;
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [param: System.Runtime.InteropServices.In()]
      [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      set;
    }

    /// <summary>
    /// Stored and returned as given through BSTR marshalling. No length or content rule is applied
    /// on the managed side.
    /// </summary>
    public virtual extern string Description
    {
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      get;
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [param: System.Runtime.InteropServices.In()]
      [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      set;
    }

    /// <summary>
    /// Same BSTR round trip as the neighbouring metadata strings.
    /// </summary>
    public virtual extern string Category
    {
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      get;
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [param: System.Runtime.InteropServices.In()]
      [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      set;
    }

    /// <summary>
    /// Passed both ways as IUnknown, like the result of Open. A value read back must be cast before
    /// use, and a value set is handed to COM as a plain interface pointer.
    /// </summary>
    public virtual extern object Factory
    {
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
      get;
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [param: System.Runtime.InteropServices.In()]
      [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
      set;
    }

    /// <summary>
    /// Fills the out Guid with the class id that identifies this object's persisted format.
    /// Stream-based persistence records it so the matching class can later Load the data.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void GetClassID(out System.Guid pClassID);

    /// <summary>
    /// Declared with no arguments and no return value, so managed callers get no dirty flag back
    /// from this call.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void IsDirty();

    /// <summary>
    /// Reads state from a stream that a matching Save wrote. The stream has to be positioned at
    /// that saved data for the read to line up.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Load([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);

    /// <summary>
    /// fClearDirty follows the IPersistStream BOOL convention. A nonzero value such as 1 clears the
    /// dirty state after writing, while 0 leaves it set, for example when saving a copy.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Save([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [System.Runtime.InteropServices.In()] int fClearDirty);

    /// <summary>
    /// Reports, through a 64-bit unsigned _ULARGE_INTEGER, an upper bound on the bytes Save will
    /// write. Callers can use it to size a stream before saving.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

    /// <summary>
    /// The XML route for persistence, separate from Load and Save. It writes state into the
    /// supplied IXMLSerializeData.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Serialize([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

    /// <summary>
    /// Restores state from IXMLSerializeData. The data should come from Serialize on a compatible
    /// object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Deserialize([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
  }


  /// <summary>
  /// Same creation and class-interface attributes as the class above, with a different class id.
  /// The DispIds on its methods give each one a fixed dispatch number from 1 to 12.
  /// </summary>
  [System.Runtime.InteropServices.ComImport]
  [System.Runtime.InteropServices.TypeLibType(((short)(2)))]
  [System.Runtime.InteropServices.Guid("F6971BE4-C149-4707-BCC7-5FECFBE82AE8")]
  [System.Runtime.InteropServices.ClassInterface(((short)(0)))]
  public class GPNetCDFWorkspaceClass : ESRI.ArcGIS.Geoprocessing.GPNetCDFWorkspace, ESRI.ArcGIS.Geoprocessing.IGPNetCDFWorkspace
  {

    /// <summary>
    /// The only member that takes a workspace; every other method here identifies data by string
    /// names and indexes.
    /// </summary>
    [System.Runtime.InteropServices.DispId(1)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Initialize([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.DataSourcesNetCDF.INetCDFWorkspace pNetCDFWorkspace);

    /// <summary>
    /// Returns an IGpEnumList interface covering all variables. The DispId numbering places it
    /// right after Initialize.
    /// </summary>
    [System.Runtime.InteropServices.DispId(2)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geoprocessing.IGpEnumList GetVariables();

    /// <summary>
    /// Narrows the variable list to those tied to the named dimension, so it is the filtered form
    /// of GetVariables.
    /// </summary>
    [System.Runtime.InteropServices.DispId(3)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geoprocessing.IGpEnumList GetVariablesByDimension([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string dimension);

    /// <summary>
    /// Lists dimension names. Those names are the keys that GetDimensionSize, GetDimensionValue and
    /// GetDimensionIndex expect.
    /// </summary>
    [System.Runtime.InteropServices.DispId(4)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geoprocessing.IGpEnumList GetDimensions();

    /// <summary>
    /// The counterpart of GetVariablesByDimension: it lists the dimensions that the named variable
    /// uses.
    /// </summary>
    [System.Runtime.InteropServices.DispId(5)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geoprocessing.IGpEnumList GetDimensionsByVariable([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string variable);

    /// <summary>
    /// Returns the dimension's length as an int. That value is the natural bound for the Index
    /// argument of GetDimensionValue.
    /// </summary>
    [System.Runtime.InteropServices.DispId(6)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetDimensionSize([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string dimension);

    /// <summary>
    /// Index is an int position along the named dimension. The value comes back as a VARIANT, so
    /// its runtime type depends on the stored data and must be checked by the caller.
    /// </summary>
    [System.Runtime.InteropServices.DispId(7)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object GetDimensionValue([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string dimension, [System.Runtime.InteropServices.In()] int Index);

    /// <summary>
    /// Works in the reverse direction from GetDimensionValue: it takes a value as a VARIANT and
    /// returns an int position along the dimension.
    /// </summary>
    [System.Runtime.InteropServices.DispId(8)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetDimensionIndex([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string dimension, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Value);

    /// <summary>
    /// Lists attribute names for one variable. Those names are the attribute keys accepted by
    /// GetAttributeValue.
    /// </summary>
    [System.Runtime.InteropServices.DispId(9)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geoprocessing.IGpEnumList GetAttributeNames([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string variable);

    /// <summary>
    /// valueIndex picks one entry when an attribute holds several values. The result is a VARIANT
    /// whose type follows the attribute's data.
    /// </summary>
    [System.Runtime.InteropServices.DispId(10)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object GetAttributeValue([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string variable, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string attribute, [System.Runtime.InteropServices.In()] int valueIndex);

    /// <summary>
    /// Takes a name and returns the field type as a BSTR string rather than as an enumeration, so
    /// callers compare it by text.
    /// </summary>
    [System.Runtime.InteropServices.DispId(11)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string GetFieldType([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);

    /// <summary>
    /// xDim and yDim name which two dimensions act as the x and y axes for the variable. The result
    /// comes back as an IGpSpRefObject interface.
    /// </summary>
    [System.Runtime.InteropServices.DispId(12)]
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geoprocessing.IGpSpRefObject GetSpatialReference([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string variable, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string xDim, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string yDim);
  }


}
