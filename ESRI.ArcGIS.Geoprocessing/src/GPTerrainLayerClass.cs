/*
 * Declares a COM-imported, creatable value class wrapping a layer over a data element, with its
 * extern members forwarding to the native object the class Guid names. It holds a name string, an
 * area of interest, a data element, an extent and a spatial reference, each behind a getter and
 * setter pair, and adds the general value operations: emptiness, round-tripping through text,
 * describing a property by name, XML serialization, cloning and stream persistence. Text given to
 * SetAsText is answered with an IGPMessage, which the caller inspects for the outcome. State can
 * be written either as XML or to an IStream; Load reads what Save wrote.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
    using ESRI.ArcGIS.DataSourcesFile;
    using ESRI.ArcGIS.esriSystem;
    using ESRI.ArcGIS.Geodatabase;
    using ESRI.ArcGIS.Geometry;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;

    /// <summary>
    /// ClassInterfaceType.None means callers reach these members through the listed interfaces
    /// rather than a generated class interface; FCanCreate lets new activate the COM object.
    /// </summary>
    [ComImport, Guid("ADEFCF2A-9695-4422-82FC-906F44FC49F6"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class GPTerrainLayerClass : GPTerrainLayer, IGPTerrainLayer, IGPLayer, IDEGeoDataset, IGPValue, IGPDescribe, IXMLSerialize, IClone, IPersistStream
    {
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_NameString();
        /// <summary>
        /// The name string is marshaled as a BSTR and handed to the native object, which owns the
        /// stored copy.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_NameString([MarshalAs(UnmanagedType.BStr), In] string pNamestring);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IEnvelope get_AreaOfInterest();
        /// <summary>
        /// The parameter keeps its native name ppExtent; it sets the area of interest, which is a
        /// separate property from Extent below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_AreaOfInterest([MarshalAs(UnmanagedType.Interface), In] IEnvelope ppExtent);
        /// <summary>
        /// Sets the area of interest from four raw doubles instead of an IEnvelope, with the
        /// arguments in the order xMin, yMin, xMax, yMax; for example 0, 0, 100, 50 describes a
        /// rectangle 100 units wide and 50 high.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetAOICoords([In] double xMin, [In] double yMin, [In] double xMax, [In] double yMax);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IDataElement get_DataElement();
        /// <summary>
        /// Replaces the data element the layer wraps; the object crosses as an interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_DataElement([MarshalAs(UnmanagedType.Interface), In] IDataElement ppDataElement);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IEnvelope get_Extent();
        /// <summary>
        /// Extent and area of interest are both IEnvelope values but are set and read through
        /// separate accessors.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_Extent([MarshalAs(UnmanagedType.Interface), In] IEnvelope Extent);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ISpatialReference get_SpatialReference();
        /// <summary>
        /// Sets the spatial reference through the IDEGeoDataset side of the class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_SpatialReference([MarshalAs(UnmanagedType.Interface), In] ISpatialReference SpatialReference);
        /// <summary>
        /// Read-only: there is no setter, so callers get the data type from the native object and
        /// cannot replace it.
        /// </summary>
        public virtual extern IGPDataType DataType { get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEmpty();
        /// <summary>
        /// Clears the value; IsEmpty above is how a caller tests for this state.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Empty();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAsText();
        /// <summary>
        /// Parses text into the value and returns an IGPMessage describing the result, so callers
        /// check the message rather than rely on an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage SetAsText([MarshalAs(UnmanagedType.BStr), In] string text);
        /// <summary>
        /// The result is marshaled as a VARIANT and arrives as object, so the caller casts it to
        /// the type expected for the named property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object Describe([MarshalAs(UnmanagedType.BStr), In] string Name);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize([MarshalAs(UnmanagedType.Interface), In] IXMLSerializeData data);
        /// <summary>
        /// Restores state from the same IXMLSerializeData form that Serialize writes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deserialize([MarshalAs(UnmanagedType.Interface), In] IXMLSerializeData data);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();
        /// <summary>
        /// Copies state from src into this instance, unlike Clone, which returns a separate object
        /// typed as IClone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([MarshalAs(UnmanagedType.Interface), In] IClone src);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([MarshalAs(UnmanagedType.Interface), In] IClone other);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([MarshalAs(UnmanagedType.Interface), In] IClone other);
        /// <summary>
        /// Only one GetClassID is declared here, so this public method also answers calls made
        /// through IPersistStream.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetClassID(out Guid pClassID);
        /// <summary>
        /// Declared void, so no dirty state reaches the caller; only a failing HRESULT, raised as
        /// an exception, is observable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([MarshalAs(UnmanagedType.Interface), In] IStream pstm);
        /// <summary>
        /// fClearDirty is a COM BOOL carried as an int: nonzero asks for the dirty flag to be
        /// cleared after writing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save([MarshalAs(UnmanagedType.Interface), In] IStream pstm, [In] int fClearDirty);
        /// <summary>
        /// Gives the upper bound, in bytes, that Save may write, as an unsigned 64-bit
        /// _ULARGE_INTEGER.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
    }
}
