/*
 * Wraps a creatable COM object that holds a linear measurement. It can be read and set as text,
 * emptied and tested for emptiness, and read as a double in a requested unit. The class also
 * implements a second linear-unit interface, along with copying, XML serialization and stream
 * persistence. Every member is an extern InternalCall forwarded to the native object.
 */
namespace ESRI.ArcGIS.Geoprocessing
{

using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[ClassInterface(ClassInterfaceType.None), Guid("842DE5C7-80FB-4C41-8621-69DEAD3CC024")]
[ComImport]
[TypeLibType(TypeLibTypeFlags.FCanCreate)]
public class GPLinearUnitClass : GPLinearUnit, ESRI.ArcGIS.Geodatabase.IGPValue, IGPLinearUnit, IGPLinearUnit2, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
{
    public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern bool IsEmpty();

    /// <summary>
    /// Clears the held value on the native side. IsEmpty then reports that state, so the pair lets
    /// an instance be reset and tested before reuse.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Empty();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string GetAsText();

    /// <summary>
    /// Parse results come back as a message object, so an unaccepted string does not surface as a
    /// return value of false.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In] [MarshalAs(UnmanagedType.BStr)] string text);

    /// <summary>
    /// Returns the held measurement expressed in the requested esriUnits member, as a double.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern double ConvertValue([In] ESRI.ArcGIS.esriSystem.esriUnits Units);

    /// <summary>
    /// Takes an esriUnits enum member, which crosses to native code as its underlying integer.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void SetDefaultUnits([In] ESRI.ArcGIS.esriSystem.esriUnits Units);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Assign([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Serialize([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Deserialize([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void GetClassID(out Guid pClassID);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void IsDirty();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Load([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);

    /// <summary>
    /// A nonzero fClearDirty asks the object to clear its dirty state after writing.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Save([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
}
}
