/*
 * Wraps the COM coclass registered under the Guid below as a geoprocessing value: creating it with
 * new activates the COM object, and each extern member forwards to it. Callers can read its data
 * type, test or reset whether it is empty, convert it to and from text, copy and compare it, and
 * persist it either as XML or into a COM stream.
 */
using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{

    [Guid("21AFA897-84AE-411F-9BF9-140448E3B070")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class GPRasterGDBEnvCompressionClass : GPRasterGDBEnvCompression, IGPRasterGDBEnvCompression, IGPValue, IClone, IXMLSerialize, IPersistStream
    {
        public virtual extern IGPDataType DataType
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        public virtual extern bool IsEmpty();

        public virtual extern void Empty();

        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAsText();

        /// <summary>
        /// The result comes back as a message interface pointer, which the marshaler wraps in a
        /// runtime-callable wrapper.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage SetAsText(string text);

        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();

        public virtual extern void Assign(IClone src);

        public virtual extern bool IsEqual(IClone other);

        public virtual extern bool IsIdentical(IClone other);

        public virtual extern void Serialize(IXMLSerializeData data);

        public virtual extern void Deserialize(IXMLSerializeData data);

        /// <summary>
        /// Following IPersist, the out parameter receives the CLSID that a stream reader uses to
        /// recreate this object before calling Load.
        /// </summary>
        public virtual extern void GetClassID(out Guid pClassID);

        public virtual extern void IsDirty();

        public virtual extern void Load(IStream pstm);

        public virtual extern void Save(IStream pstm, int fClearDirty);

        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
    }
}
