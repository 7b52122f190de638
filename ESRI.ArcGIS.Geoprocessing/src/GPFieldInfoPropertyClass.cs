/*
 * Wraps a creatable COM class that stores a start and end text position and can write itself to
 * XML or read itself back. Each member is an extern stub that the runtime forwards to the COM
 * object created from the Guid. IGPFieldInfoProperty2 and IGPFieldInfoProperty3 are listed but add
 * no members here.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;
  using ESRI.ArcGIS.esriSystem;
  using ESRI.ArcGIS.Geodatabase;

  [Guid("1D752F2C-4AED-48AA-BCC2-0E6449ECD806")]
  [ClassInterface(ClassInterfaceType.None)]
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [ComImport()]
  public class GPFieldInfoPropertyClass : GPFieldInfoProperty, IGPFieldInfoProperty, IGPFieldInfoProperty2, IGPFieldInfoProperty3, IXMLSerialize
  {
    #region GPFieldInfoProperty (IGPFieldInfoProperty) Members

    /// <summary>
    /// The positions come back through two out parameters in start, end order, the same order
    /// SetTextPos takes them.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void GetTextPos(out int start, out int end);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void SetTextPos([In] int start, [In] int end); 

    #endregion

    #region GPFieldInfoProperty (ESRI.ArcGIS.System._IXMLSerialize) Members
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
    #endregion
  }
}
