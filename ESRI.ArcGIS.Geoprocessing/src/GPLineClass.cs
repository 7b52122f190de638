/*
 * Wraps a creatable COM object that holds a line as indexed points. Points can be added either as
 * point objects or as raw X and Y coordinates, and read back by index in the same two forms. The
 * value can also be read and set as text, copied through the clone methods, written as XML, or
 * saved to and loaded from a COM stream. Each extern InternalCall member runs in the native
 * object.
 */
namespace ESRI.ArcGIS.Geoprocessing
{

using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[ClassInterface(ClassInterfaceType.None), Guid("435F80E4-6DB2-476B-B977-B06BFF52F978")]
[ComImport]
[TypeLibType(TypeLibTypeFlags.FCanCreate)]
public class GPLineClass : GPLine, ESRI.ArcGIS.Geodatabase.IGPValue, IGPLine,
      ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
{
    /// <summary>
    /// Returns the data-type object that describes this value, as a COM interface.
    /// </summary>
    public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern bool IsEmpty();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Empty();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string GetAsText();

    /// <summary>
    /// The text is parsed on the native side. Acceptance or rejection comes back as a message
    /// object that the caller must read, not as a bool.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In] [MarshalAs(UnmanagedType.BStr)] string text);

    /// <summary>
    /// Index selects the stored point. The wrapper does no range check of its own, so an
    /// out-of-range index is handled by the native object.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern IGPPoint GetPoint([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void AddPoint([In] [MarshalAs(UnmanagedType.Interface)] IGPPoint point);

    /// <summary>
    /// Uses the same index as GetPoint but returns the two coordinates through out doubles instead
    /// of a point interface.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void GetCoords([In] int Index, out double X, out double Y);

    /// <summary>
    /// This is the coordinate form of AddPoint. Both doubles are passed in by value.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void AddCoords([In] double X, [In] double Y);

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
    /// A nonzero fClearDirty asks the object to clear its dirty state once the points are written
    /// to the stream.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Save([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);

    /// <summary>
    /// Reports the upper bound on the bytes Save may write, as the 64-bit unsigned COM
    /// ULARGE_INTEGER structure.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
}
}
