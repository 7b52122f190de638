/*
 * Declares two creatable COM coclasses for managed code to call: DEToolboxClass, a toolbox data
 * element covering dataset, metadata, XML serialization, cloning, stream persistence and describe
 * members, and DETypeClass, covering its element type, filter lists, value creation, validation
 * and cloning. Each is marked ComImport with a fixed Guid and FCanCreate, so constructing one with
 * new makes the runtime create the COM object with that class ID. Every member is an extern
 * InternalCall stub with no managed body, so work and state live in the COM object. The MarshalAs
 * attributes set how strings, interface pointers and variants cross the boundary.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using Gdb = ESRI.ArcGIS.Geodatabase;
using Sys = ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.Geoprocessing
{
    /// <summary>
    /// Data element that describes a toolbox.
    /// </summary>
    [ComImport]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("FEC66B23-E62A-466F-B11B-A8A8F2C2504C")]
    public class DEToolboxClass : DEToolbox, IDEToolbox, Gdb.IDEDataset, Gdb.IDataElement, Gdb.IMetadata, Sys.IXMLSerialize, Sys.IClone, Sys.IPersistStream, Gdb.IGPDescribe
    {
        /// <summary>
        /// DatasetType and each read-write property below have both accessors on the COM object;
        /// [param: In] on a setter marshals the value into COM only, with nothing copied back.
        /// </summary>
        public virtual extern Gdb.esriDatasetType DatasetType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// A bool with no MarshalAs uses the COM interop default, a two-byte VARIANT_BOOL, in both
        /// directions.
        /// </summary>
        public virtual extern bool Versioned
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        public virtual extern int DSID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        public virtual extern bool CanVersion
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// String members use UnmanagedType.BStr: a managed string becomes a COM BSTR on set, and a
        /// returned BSTR becomes a new managed string on get.
        /// </summary>
        public virtual extern string Type
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        public virtual extern string Name
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        public virtual extern string CatalogPath
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Children crosses as an interface pointer both ways; the getter hands back a runtime
        /// callable wrapper around the COM array object.
        /// </summary>
        public virtual extern Sys.IArray Children
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// ChildrenExpanded, MetadataRetrieved and FullPropsRetrieved are plain bool flags the COM
        /// object stores; the managed class keeps no copy, so each read goes to COM.
        /// </summary>
        public virtual extern bool ChildrenExpanded
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        public virtual extern bool MetadataRetrieved
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        public virtual extern bool FullPropsRetrieved
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// GetPath, GetFile, GetBaseName and GetExtension take no arguments and each call gets a
        /// fresh string from the COM object, since nothing is cached in this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetPath();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFile();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetBaseName();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetExtension();

        /// <summary>
        /// Metadata is an IPropertySet interface pointer, marshaled like Children.
        /// </summary>
        public virtual extern Sys.IPropertySet Metadata
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// The enum action crosses as its underlying integer and interval as a plain int, both
        /// In-only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Synchronize([In] Gdb.esriMetadataSyncAction action, [In] int interval);

        /// <summary>
        /// Serialize and Deserialize return nothing; they work through the IXMLSerializeData object
        /// passed in, so results are read from that object after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] Sys.IXMLSerializeData data);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] Sys.IXMLSerializeData data);

        /// <summary>
        /// Clone returns only the IClone interface; callers cast the wrapper to the interface they
        /// need.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Sys.IClone Clone();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] Sys.IClone src);

        /// <summary>
        /// IsEqual and IsIdentical both return a VARIANT_BOOL marshaled to bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] Sys.IClone other);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] Sys.IClone other);

        /// <summary>
        /// pClassID is an out parameter, so the Guid is filled by COM and copied back after the
        /// call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetClassID(out System.Guid pClassID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] Sys.IStream pstm);

        /// <summary>
        /// fClearDirty is declared int, not bool, so the caller passes the numeric flag value
        /// directly with no boolean conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] Sys.IStream pstm, [In] int fClearDirty);

        /// <summary>
        /// The ULARGE_INTEGER struct is written by COM into pcbSize through the out parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out Sys._ULARGE_INTEGER pcbSize);

        /// <summary>
        /// The return is marshaled as UnmanagedType.Struct, a COM VARIANT, so the managed object's
        /// type depends on what the variant held, and callers must test or cast it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object Describe([In, MarshalAs(UnmanagedType.BStr)] string Name);
    }

    /// <summary>
    /// Data element type for toolboxes.
    /// </summary>
    [ComImport]
    [Guid("7949875A-9A3F-4FB5-B4F3-388739153422")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DETypeClass : DEType, Gdb.IDataElementType, Gdb.IGxFilterInfo, Gdb.IGPDataType, Sys.IClone
    {
        /// <summary>
        /// Both path arguments are In-only BStrs; the new element comes back as an IDataElement
        /// wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Gdb.IDataElement CreateOutputDataElement([In, MarshalAs(UnmanagedType.BStr)] string CatalogPath, [In, MarshalAs(UnmanagedType.BStr)] string optionalWorkspace);

        /// <summary>
        /// OpenGxObjectFilters and SaveGxObjectFilters are read-only: they declare a getter only,
        /// so assigning them does not compile.
        /// </summary>
        public virtual extern Sys.IArray OpenGxObjectFilters
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        public virtual extern Sys.IArray SaveGxObjectFilters
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Name, DisplayName and the other properties of this class are all read-only, unlike the
        /// read-write properties of DEToolboxClass.
        /// </summary>
        public virtual extern string Name
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        public virtual extern string DisplayName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// ControlCLSID returns a UID object through an interface pointer rather than a Guid value.
        /// </summary>
        public virtual extern Sys.UID ControlCLSID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        public virtual extern Sys.IName FullName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        public virtual extern string HelpFile
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// HelpContext is an int with no marshaling attribute, passed as a 32-bit integer.
        /// </summary>
        public virtual extern int HelpContext
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        public virtual extern string MetadataFile
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// CreateValue builds an IGPValue from text on the COM side; this class does no parsing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Gdb.IGPValue CreateValue([In, MarshalAs(UnmanagedType.BStr)] string text);

        /// <summary>
        /// ValidateDataType and ValidateValue report their outcome as an IGPMessage object, not a
        /// bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Gdb.IGPMessage ValidateDataType([In, MarshalAs(UnmanagedType.Interface)] Gdb.IGPDataType Type);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Gdb.IGPMessage ValidateValue([In, MarshalAs(UnmanagedType.Interface)] Gdb.IGPValue Value, [In, MarshalAs(UnmanagedType.Interface)] Gdb.IGPDomain Domain);

        /// <summary>
        /// Clone, Assign, IsEqual and IsIdentical here have the same signatures and marshaling as
        /// the IClone members of DEToolboxClass.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Sys.IClone Clone();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] Sys.IClone src);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] Sys.IClone other);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] Sys.IClone other);
    }
}
