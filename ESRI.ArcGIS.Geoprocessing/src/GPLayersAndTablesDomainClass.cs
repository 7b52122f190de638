/*
 * Declares a .NET wrapper for a creatable COM class, identified by its GUID, that represents a
 * geoprocessing domain covering layers and tables. Every member is extern and marked InternalCall,
 * so each call is forwarded to the native COM object and no managed code runs here. Object
 * arguments and results cross the boundary as COM interface pointers.
 */
namespace ESRI.ArcGIS.Geoprocessing
{

using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// ClassInterfaceType.None stops the runtime from generating a class interface, so callers reach
/// these members through the interfaces listed below. ComImport and the GUID tie each new instance
/// to the registered COM class, and FCanCreate marks that class as creatable.
/// </summary>
[ClassInterface(ClassInterfaceType.None), Guid("ECE7A40D-C09C-4DA1-BE5D-1A6D17FE6A82")]
[ComImport]
[TypeLibType(TypeLibTypeFlags.FCanCreate)]
public class GPLayersAndTablesDomainClass : GPLayersAndTablesDomain, IGPLayersAndTablesDomain,
      ESRI.ArcGIS.Geodatabase.IGxFilterInfo, ESRI.ArcGIS.Geodatabase.IGPDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersist, ESRI.ArcGIS.esriSystem.IPersistStream
{
    /// <summary>
    /// Getter only, so the filter array can be read through this wrapper but not replaced. The
    /// array interface is supplied by the native object.
    /// </summary>
    public virtual extern ESRI.ArcGIS.esriSystem.IArray OpenGxObjectFilters
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }

    public virtual extern ESRI.ArcGIS.esriSystem.IArray SaveGxObjectFilters
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }

    /// <summary>
    /// The result of the membership check comes back as a message object, not a bool, so callers
    /// inspect that message to learn the outcome.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);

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

    /// <summary>
    /// This explicit implementation gives the IPersistStream slot its own entry beside the public
    /// GetClassID. It writes the class identifier into the out parameter.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    extern void ESRI.ArcGIS.esriSystem.IPersistStream.GetClassID(out Guid pClassID);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void IsDirty();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Load([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);

    /// <summary>
    /// fClearDirty is a COM BOOL carried as an int, where any nonzero value asks the object to
    /// clear its dirty state after writing.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Save([In] [MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
}
}
