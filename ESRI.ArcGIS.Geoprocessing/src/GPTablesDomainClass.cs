/*
 * Declares a COM-imported domain class whose extern methods all forward to the native object named
 * by its Guid. A domain decides through MemberOf whether an IGPValue belongs to it, supplies
 * browse filters, and can be cloned. Its state can be saved and restored in two ways: as XML
 * through Serialize and Deserialize, or as a binary stream through the IPersistStream members,
 * where Save writes what a later Load reads. GetSizeMax lets a caller size a stream before Save.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
    using ESRI.ArcGIS.esriSystem;
    using ESRI.ArcGIS.Geodatabase;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;

    [ComImport, Guid("5BDA0002-2574-492E-A397-8255FDFF2D58"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class GPTablesDomainClass : GPTablesDomain, IGPTablesDomain, IGxFilterInfo, IGPDomain, IClone, IXMLSerialize, IPersist, IPersistStream
    {
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IArray get_OpenGxObjectFilters();
        /// <summary>
        /// Membership is reported through the returned IGPMessage, so callers inspect that message
        /// instead of expecting a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage MemberOf([MarshalAs(UnmanagedType.Interface), In] IGPValue Value);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize([MarshalAs(UnmanagedType.Interface), In] IXMLSerializeData data);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IArray get_SaveGxObjectFilters();
        /// <summary>
        /// Reads back state written by Serialize into the same IXMLSerializeData form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deserialize([MarshalAs(UnmanagedType.Interface), In] IXMLSerializeData data);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();
        /// <summary>
        /// IPersist and IPersistStream both declare GetClassID; this public method serves calls on
        /// the class and through IPersist, while the explicit one below serves calls made through
        /// IPersistStream.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetClassID(out Guid pClassID);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([MarshalAs(UnmanagedType.Interface), In] IClone src);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IPersistStream.GetClassID(out Guid pClassID);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([MarshalAs(UnmanagedType.Interface), In] IClone other);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([MarshalAs(UnmanagedType.Interface), In] IClone other);
        /// <summary>
        /// Declared void, so no dirty state is returned to the caller; only a failing HRESULT,
        /// turned into an exception by interop, can be observed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([MarshalAs(UnmanagedType.Interface), In] IStream pstm);
        /// <summary>
        /// fClearDirty is a COM BOOL carried as an int: nonzero asks for the dirty flag to be
        /// cleared after writing, zero leaves it as it was.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save([MarshalAs(UnmanagedType.Interface), In] IStream pstm, [In] int fClearDirty);
        /// <summary>
        /// Reports, as an unsigned 64-bit _ULARGE_INTEGER, the most bytes Save may write.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
    }
}
