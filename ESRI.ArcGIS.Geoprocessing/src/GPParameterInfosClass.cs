/*
 * Exposes a COM-creatable collection of IGPParameterInfo objects to managed code. Every member is
 * an extern InternalCall, so the runtime routes each call to the COM object registered under the
 * Guid below, and no C# body runs. Add, Insert, Remove and RemoveAll change the collection; Insert
 * and Remove address it by position. IClone copies and compares the collection, and IPersistStream
 * and IXMLSerialize move its state to a binary stream or an XML serializer. The class declares no
 * managed field, so all state lives in the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

using ESRI.ArcGIS;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.esriSystem;


namespace ESRI.ArcGIS.Geoprocessing
{

    /// <summary>
    /// ClassInterfaceType.None stops the runtime from generating a class interface, so COM callers
    /// reach this object only through the interfaces listed on the declaration; ComImport with the
    /// Guid makes new GPParameterInfosClass() activate the registered COM class.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("b5032edb-25db-40c3-9bb8-dca636f810c9")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
	public class GPParameterInfosClass : GPParameterInfos, IGPParameterInfos, IClone, IPersistStream, IXMLSerialize, IPersist, IXMLVersionSupport
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Add([In] [MarshalAs(UnmanagedType.Interface)] IGPParameterInfo pParmInfo);

        /// <summary>
        /// Index crosses as a plain 32-bit int, while pParmInfo travels as a COM interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Insert([In] int Index, [In] [MarshalAs(UnmanagedType.Interface)] IGPParameterInfo pParmInfo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Remove([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveAll();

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
        public virtual extern void GetClassID(out System.Guid pClassID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm);

        /// <summary>
        /// fClearDirty is an int because it crosses as a COM BOOL, where zero means false and any
        /// nonzero value means true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize([In] [MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deserialize([In] [MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

        #region Explicit implementation of IPersist..........................................................
        /// <summary>
        /// Calls through an IPersist reference bind to this explicit member; calls through the
        /// class or IPersistStream bind to the public GetClassID above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IPersist.GetClassID(out Guid pClassID);
        #endregion

        #region Implementation of IXMLVersionSupport..........................................................
        /// <summary>
        /// The property is read-only from managed code because only a getter is declared; BStr
        /// marshaling turns the returned COM string into a System.String.
        /// </summary>
        public virtual extern string MinNamespaceSupported
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        #endregion
    }
}
