/*
 * Wraps a creatable COM class that serves as a geoprocessing domain. MemberOf takes an IGPValue
 * and reports its result as an IGPMessage, while the other members copy, compare and persist the
 * domain object itself. Every member is an extern stub forwarded by the runtime to the COM object
 * created from the Guid. IGPFieldInfoDomain is listed but adds no members in this class.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;
  using ESRI.ArcGIS.esriSystem;
  using ESRI.ArcGIS.Geodatabase;

  /// <summary>
  /// ComImport with this Guid makes `new` create the registered COM object. With
  /// ClassInterfaceType.None, callers use the listed interfaces.
  /// </summary>
  [Guid("2B22284F-A24C-4FBF-813B-09B0627CDC19")]
  [ClassInterface(ClassInterfaceType. None)]
  [TypeLibType(TypeLibTypeFlags. FCanCreate)]
  [ComImport()]
  public class GPFieldInfoDomainClass : GPFieldInfoDomain, IClone, IXMLSerialize, IPersistStream, IGPDomain, IGPFieldInfoDomain
  {
    #region GPFieldInfoDomain (IClone) Members 

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern IClone Clone();

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] IClone src);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] IClone other);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] IClone other);

    #endregion

    #pragma warning disable 1591
    #region GPFieldInfoDomain (ESRI.ArcGIS.System._IXMLSerialize) Members

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

    #endregion

    #region GPFieldInfoDomain (ESRI.ArcGIS.System._IPersist) Members

    /// <summary>
    /// GetClassID sits in its own _IPersist region, but callers reach it through IPersistStream,
    /// which this class lists.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void GetClassID(out System.Guid pClassID);
    #endregion

    #region GPFieldInfoDomain (ESRI.ArcGIS.System._IPersistStream) Members

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void IsDirty();

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

    #endregion

    #region GPFieldInfoDomain (ESRI.ArcGIS.Geodatabase._IGPDomain) Members

    /// <summary>
    /// Any IGPValue can be passed in, including a GPFieldInfoClass instance, and the outcome comes
    /// back as an IGPMessage.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern IGPMessage MemberOf([In, MarshalAs(UnmanagedType.Interface)] IGPValue Value);
    #endregion
    #pragma warning restore 1591
  }
}
