/*
 * Binds a managed class to the COM coclass registered under the Guid below, so creating it with
 * new starts that COM object and every extern member is forwarded to it by the interop marshaler.
 * One object answers to all the listed interfaces. It builds values through Create and
 * MakeDERasterDataset, and holds an extent and a spatial reference that can be read and set. It
 * also acts as a geoprocessing value with text conversion, copying and comparison, and persists
 * itself either as XML or into a COM stream.
 */
using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.DataSourcesRaster;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geometry;

namespace ESRI.ArcGIS.Geoprocessing
{

    /// <summary>
    /// ClassInterfaceType.None generates no class interface, so COM clients reach the object only
    /// through the interfaces it implements. FCanCreate marks the coclass as creatable.
    /// </summary>
    [Guid("FFA58E93-059A-435F-AF2B-5A348A882C29")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class GPRasterFormulatedClass : GPRasterFormulated, IGPRasterFormulated, IDEGeoDataset, IGPValue, IClone, IXMLSerialize, IPersistStream
    {
        /// <summary>
        /// Value is passed by reference as a VARIANT, because UnmanagedType.Struct is applied to an
        /// object. [Optional] lets COM callers leave it out.
        /// </summary>
        public virtual extern void Create([In] esriRasterDistributionEnum Type, [In] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object Value);

        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IDERasterDataset MakeDERasterDataset(string PathName, double CellSize, IEnvelope Extent);

        public virtual extern IEnvelope Extent
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            set;
        }

        public virtual extern ISpatialReference SpatialReference
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            set;
        }

        public virtual extern IGPDataType DataType
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        public virtual extern bool IsEmpty();

        public virtual extern void Empty();

        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAsText();

        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage SetAsText(string text);

        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();

        public virtual extern void Assign(IClone src);

        public virtual extern bool IsEqual(IClone other);

        public virtual extern bool IsIdentical(IClone other);

        public virtual extern void Serialize(IXMLSerializeData data);

        public virtual extern void Deserialize(IXMLSerializeData data);

        public virtual extern void GetClassID(out Guid pClassID);

        public virtual extern void IsDirty();

        public virtual extern void Load(IStream pstm);

        /// <summary>
        /// Under the COM IPersistStream contract, a nonzero fClearDirty asks the object to clear
        /// its dirty state once the write succeeds.
        /// </summary>
        public virtual extern void Save(IStream pstm, int fClearDirty);

        /// <summary>
        /// Reports the most bytes Save could write, as a 64-bit unsigned count returned in a
        /// struct.
        /// </summary>
        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
    }
}
