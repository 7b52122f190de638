/*
 * Exposes a creatable COM class that tests a name string, parses it into an IName, and builds
 * workspace or dataset data elements. Every member is an extern InternalCall stub, so each call
 * goes from the runtime into the COM object, with strings sent as BSTRs and interfaces as COM
 * pointers.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS;
using ESRI.ArcGIS.Geoprocessing;
namespace ESRI.ArcGIS.Geoprocessing
{
    

    /// <summary>
    /// With ComImport, constructing this class with new creates the COM object registered under
    /// this GUID.
    /// </summary>
    [Guid("57169266-9686-4C3A-800B-6A094B4A856F")]
    [ComImport]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class AGSCatalogPathParserClass : AGSCatalogPathParser, esriSystem.IParseNameString, Geodatabase.IWorkspaceDataElements
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanParse([In] [MarshalAs(UnmanagedType.BStr)] string NameString);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern esriSystem.IName Parse([In] [MarshalAs(UnmanagedType.BStr)] string NameString);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Geodatabase.IDataElement GetWorkspaceDataElement([In] [MarshalAs(UnmanagedType.Interface)] Geodatabase.IDEBrowseOptions pBrowseOptions);

        /// <summary>
        /// pDatasetSpec is marshaled as a plain IUnknown pointer, so any COM-visible object
        /// compiles here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Geodatabase.IDataElement GetDatasetDataElement([In] [MarshalAs(UnmanagedType.IUnknown)] object pDatasetSpec, [In] [MarshalAs(UnmanagedType.Interface)] Geodatabase.IDEBrowseOptions pBrowseOptions);
    }
}
