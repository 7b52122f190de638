/*
 * Wraps a creatable COM class that describes the field-info data type. It offers read-only
 * descriptive properties, CreateValue to build an IGPValue from text, and two validators that
 * report through IGPMessage. Each member is an extern stub that the runtime forwards to the COM
 * object created from the Guid, and IClone lets the type object itself be copied and compared.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;
  using ESRI.ArcGIS.esriSystem;
  using ESRI.ArcGIS.Geodatabase;

  [Guid("0602F3B9-E9F6-49D8-9C54-6E13E47F06C3")]
  [ClassInterface(ClassInterfaceType.None)]
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [ComImport()]
  public class GPFieldInfoTypeClass : GPFieldInfoType, IGPDataType, IGPFieldInfoType, IClone
  {
    #region GPFieldInfoType (IGPDataType) Members
    /// <summary>
    /// The string properties here have only getters and are returned as BSTRs, which the marshaler
    /// converts and frees.
    /// </summary>
    public virtual extern string Name
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    public virtual extern string DisplayName
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    /// <summary>
    /// The control CLSID is returned as a UID object rather than a System.Guid.
    /// </summary>
    public virtual extern UID ControlCLSID
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [return: MarshalAs(UnmanagedType.Interface)]
      get;
    }

    public virtual extern IName FullName
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [return: MarshalAs(UnmanagedType.Interface)]
      get;
    }

    public virtual extern string HelpFile
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    /// <summary>
    /// HelpContext has no MarshalAs attribute, so it crosses as a plain 32-bit int.
    /// </summary>
    public virtual extern int HelpContext
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      get;
    }

    public virtual extern string MetadataFile
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }
  
    /// <summary>
    /// The text comes in as a BSTR and the new value returns as an IGPValue interface, which
    /// callers cast to a concrete value interface such as IGPFieldInfo.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern IGPValue CreateValue([In, MarshalAs(UnmanagedType.BStr)] string text);

    /// <summary>
    /// Takes any IGPDataType, including another instance of this class, and reports the result as
    /// an IGPMessage.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern IGPMessage ValidateDataType([In, MarshalAs(UnmanagedType.Interface)] IGPDataType Type);

    /// <summary>
    /// Value and Domain are separate interfaces, so a GPFieldInfoClass instance can be passed as
    /// Value and a GPFieldInfoDomainClass instance as Domain.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern IGPMessage ValidateValue([In, MarshalAs(UnmanagedType.Interface)] IGPValue Value, [In, MarshalAs(UnmanagedType.Interface)] IGPDomain Domain);
  
    #endregion

    #region GPFieldInfoType (ESRI.ArcGIS.System._IClone) Members

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern IClone Clone();

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] IClone src);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] IClone other);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] IClone other);
    #endregion
  }
}
