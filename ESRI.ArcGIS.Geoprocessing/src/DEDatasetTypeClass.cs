/*
 * Wraps a creatable COM class that describes a dataset data type for geoprocessing. It builds
 * output data elements from catalog paths, creates and validates values, and reports its names,
 * help and metadata. It also supplies catalog filters and can be cloned or compared. No member has
 * a managed body: each extern InternalCall stub is routed by the runtime to the COM object, with
 * strings crossing as BSTRs and interface-typed values as COM interface pointers.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS;
using ESRI.ArcGIS.Geoprocessing;
namespace ESRI.ArcGIS.Geoprocessing
{
    

    /// <summary>
    /// With ComImport, constructing this class creates the COM object registered under this GUID.
    /// ClassInterfaceType.None means no class interface is generated, so COM clients reach the
    /// members only through the listed interfaces.
    /// </summary>
    [Guid("F01AFA4E-875B-4E31-AEBF-184F924724BF")]
    [ComImport]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DEDatasetTypeClass : DEDatasetType, Geodatabase.IDEDatasetType, Geodatabase.IDataElementType, Geodatabase.IGPDataType, Geodatabase.IGxFilterInfo, esriSystem.IClone
    {
        /// <summary>
        /// Both strings go out as BSTRs, and optionalWorkspace has no C# default value, so callers
        /// must pass an argument even when they have no workspace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Geodatabase.IDataElement CreateOutputDataElement([In] [MarshalAs(UnmanagedType.BStr)] string CatalogPath, [In] [MarshalAs(UnmanagedType.BStr)] string optionalWorkspace);

        /// <summary>
        /// Each property declares only a getter, so it is read-only from managed code, and every
        /// read is a fresh call into the COM object rather than a stored field.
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

        public virtual extern esriSystem.UID ControlCLSID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        public virtual extern esriSystem.IName FullName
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
        /// An int needs no MarshalAs attribute because it crosses the COM boundary unchanged.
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

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Geodatabase.IGPValue CreateValue([In] [MarshalAs(UnmanagedType.BStr)] string text);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Geodatabase.IGPMessage ValidateDataType([In] [MarshalAs(UnmanagedType.Interface)] Geodatabase.IGPDataType Type);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Geodatabase.IGPMessage ValidateValue([In] [MarshalAs(UnmanagedType.Interface)] Geodatabase.IGPValue Value, [In] [MarshalAs(UnmanagedType.Interface)] Geodatabase.IGPDomain Domain);

        public virtual extern esriSystem.IArray OpenGxObjectFilters
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        public virtual extern esriSystem.IArray SaveGxObjectFilters
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The copy comes back typed as esriSystem.IClone, so callers must cast it to DEDatasetType
        /// or another listed interface before using it as a data type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern esriSystem.IClone Clone();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([In] [MarshalAs(UnmanagedType.Interface)] esriSystem.IClone src);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] esriSystem.IClone other);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] esriSystem.IClone other);
    }
}
