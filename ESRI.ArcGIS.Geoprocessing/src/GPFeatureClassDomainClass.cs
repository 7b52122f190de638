/*
 * Exposes a creatable COM class to managed code as a feature-class domain for geoprocessing.
 * Constructing it with new asks COM to create the object registered under the class GUID. Every
 * member is an extern stub marked InternalCall, which the runtime routes to that object through
 * the matching COM interface. The class holds no fields, so all state lives in the COM object, and
 * members must be called on the same instance to act on the same domain. A failing HRESULT from
 * any call reaches the caller as a managed exception, not a return code.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
    
    
    /// <summary>
    /// The GUID is the CLSID that COM uses when this class is constructed, and FCanCreate is what
    /// makes new allowed. ClassInterfaceType.None means no class interface is generated, so callers
    /// reach members through the class itself or the interfaces it lists.
    /// </summary>
    [System.Runtime.InteropServices.Guid("652EC5FF-1772-49AB-B7C7-439143D44D56")]
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class GPFeatureClassDomainClass : GPFeatureClassDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.Geodatabase.IGPDomain, IGPFeatureClassDomain, ESRI.ArcGIS.Geodatabase.IGxFilterInfo {

        /// <summary>
        /// Clone, Assign, IsEqual and IsIdentical together implement IClone. The copy comes back as
        /// a COM interface pointer wrapped for managed use, so callers cast it to another interface
        /// to reach more members.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

        /// <summary>
        /// src is marshaled in only, as an interface pointer, so nothing is written back into the
        /// caller's reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Assign([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

        /// <summary>
        /// The bool result crosses COM as a VARIANT_BOOL, the default for COM interop, and is
        /// converted to a managed true or false.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

        /// <summary>
        /// Marshals exactly like IsEqual; the two differ only in which COM entry they dispatch to.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

        /// <summary>
        /// Serialize and Deserialize implement IXMLSerialize. Both take the same data object in
        /// only, so anything produced goes into that object rather than back through the parameter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Serialize([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Deserialize([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

        /// <summary>
        /// GetClassID, IsDirty, Load, Save and GetSizeMax implement IPersistStream. The class ID is
        /// written by the callee into the out parameter, so whatever the caller held before the
        /// call is ignored.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void GetClassID(out System.Guid pClassID);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Load([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);

        /// <summary>
        /// fClearDirty is a plain 32-bit int, not a bool, so callers pass zero or nonzero
        /// themselves.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Save([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [System.Runtime.InteropServices.In] int fClearDirty);

        /// <summary>
        /// The size comes back in a _ULARGE_INTEGER struct that the callee fills through the out
        /// parameter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

        /// <summary>
        /// Implements IGPDomain. The outcome of checking Value is returned as an IGPMessage object
        /// rather than a bool, so callers read that message to learn the result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);

        /// <summary>
        /// AddType and DeleteType pass an esriGeometryType enum value by value. The managed side
        /// neither checks nor records it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AddType([System.Runtime.InteropServices.In] ESRI.ArcGIS.Geometry.esriGeometryType Type);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void DeleteType([System.Runtime.InteropServices.In] ESRI.ArcGIS.Geometry.esriGeometryType Type);

        /// <summary>
        /// pValue goes in as an interface pointer and the result comes back as an IArray interface.
        /// The wrapper adds nothing between the two.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ESRI.ArcGIS.esriSystem.IArray MakeList([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);

        /// <summary>
        /// SetIndexFilter, SetHasMsFilter and SetHasZsFilter each take two bools, both marshaled in
        /// only as VARIANT_BOOL. None of them returns a value, so their effect can only be seen
        /// through later calls on the same instance.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetIndexFilter([System.Runtime.InteropServices.In] bool filter, [System.Runtime.InteropServices.In] bool Type);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetHasMsFilter([System.Runtime.InteropServices.In] bool filter, [System.Runtime.InteropServices.In] bool IncludeHasMs);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetHasZsFilter([System.Runtime.InteropServices.In] bool filter, [System.Runtime.InteropServices.In] bool IncludeHasZs);

        /// <summary>
        /// SpecialName marks this as the getter of an indexed property, which C# cannot declare
        /// directly, so callers invoke it as a method. Index is passed across unchanged, with no
        /// managed bounds check.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern ESRI.ArcGIS.Geodatabase.esriFeatureType get_FeatureType([System.Runtime.InteropServices.In] int Index);

        /// <summary>
        /// AddFeatureType and DeleteFeatureType pass an esriFeatureType enum value through
        /// unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AddFeatureType([System.Runtime.InteropServices.In] ESRI.ArcGIS.Geodatabase.esriFeatureType Type);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void DeleteFeatureType([System.Runtime.InteropServices.In] ESRI.ArcGIS.Geodatabase.esriFeatureType Type);

        /// <summary>
        /// Read-only, since only a getter exists, and that getter is itself an InternalCall.
        /// Together with SaveGxObjectFilters it implements IGxFilterInfo. Because nothing is stored
        /// on the managed side, each read is a new COM call.
        /// </summary>
        public virtual extern ESRI.ArcGIS.esriSystem.IArray OpenGxObjectFilters { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }

        public virtual extern ESRI.ArcGIS.esriSystem.IArray SaveGxObjectFilters { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }
    }
}
