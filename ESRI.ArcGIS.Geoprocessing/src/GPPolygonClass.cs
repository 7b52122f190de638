/*
 * Exposes a COM geoprocessing polygon value built from an indexed sequence of points. Points go in
 * either as IGPPoint objects through AddPoint or as raw doubles through AddCoords, and come out by
 * int index through GetPoint or GetCoords. The class shares the text, clone, XML and stream
 * members of GPPointClass. Every member is an extern InternalCall, so all state lives in the COM
 * object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

using ESRI.ArcGIS;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{

    [ClassInterface(ClassInterfaceType.None)]
    [Guid("ec1b8f0b-df38-4444-be03-0116e09537df")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
	public class GPPolygonClass : GPPolygon, IGPValue, IGPPolygon, IClone, IXMLSerialize, IPersistStream
	{
        public virtual extern IGPDataType DataType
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

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage SetAsText([In] [MarshalAs(UnmanagedType.BStr)] string text);

        /// <summary>
        /// GetPoint returns an IGPPoint interface pointer for Index; GetCoords takes the same kind
        /// of index but writes X and Y through out parameters instead of returning an object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPPoint GetPoint([In] int Index);

        /// <summary>
        /// AddPoint and AddCoords take no index, so the COM object decides where each new point
        /// goes in the sequence.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddPoint([In] [MarshalAs(UnmanagedType.Interface)] IGPPoint point);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetCoords([In] int Index, out double X, out double Y);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddCoords([In] double X, [In] double Y);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([In] [MarshalAs(UnmanagedType.Interface)] IClone src);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] IClone other);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] IClone other);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize([In] [MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deserialize([In] [MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetClassID(out System.Guid pClassID);

        /// <summary>
        /// IsDirty is declared void, so no value comes back to managed code; the runtime turns a
        /// failing HRESULT from the COM call into an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);

        /// <summary>
        /// GetSizeMax writes a _ULARGE_INTEGER, the 64-bit unsigned size type that IPersistStream
        /// uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
    }
}
