/*
 * Wraps a COM coclass that implements the esriSystem IParseNameString and Geodatabase
 * IWorkspaceDataElements interfaces. Its four extern methods carry no DispId and are matched to
 * those interfaces by name and signature. CanParse returns a bool for a name string, and Parse
 * returns an IName for it.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// GpVirtualPathParser class definition
   /// </summary>
   [ComImport, Guid("3F619C99-9F7B-42E3-98C8-8D75A9B7ECD6")]
   [TypeLibType(TypeLibTypeFlags.FCanCreate)]
   [ClassInterface(ClassInterfaceType.None)]
   public 
 #region class
       class GpVirtualPathParserClass : GpVirtualPathParser, ESRI.ArcGIS.esriSystem.IParseNameString, ESRI.ArcGIS.Geodatabase.IWorkspaceDataElements
      {
         [MethodImpl(MethodImplOptions.InternalCall)]
         public virtual extern bool CanParse([In, MarshalAs(UnmanagedType.BStr)] string NameString);

         [MethodImpl(MethodImplOptions.InternalCall)]
         [return: MarshalAs(UnmanagedType.Interface)]
         public virtual extern ESRI.ArcGIS.esriSystem.IName Parse([In, MarshalAs(UnmanagedType.BStr)] string NameString);

         [MethodImpl(MethodImplOptions.InternalCall)]
         [return: MarshalAs(UnmanagedType.Interface)]
         public virtual extern ESRI.ArcGIS.Geodatabase.IDataElement GetWorkspaceDataElement([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDEBrowseOptions pBrowseOptions);

         /// <summary>
         /// The dataset argument is typed as object and marshaled as a raw IUnknown pointer, so any
         /// COM object can be passed, while the browse options travel as a typed interface.
         /// </summary>
         [MethodImpl(MethodImplOptions.InternalCall)]
         [return: MarshalAs(UnmanagedType.Interface)]
         public virtual extern ESRI.ArcGIS.Geodatabase.IDataElement GetDatasetDataElement([In, MarshalAs(UnmanagedType.IUnknown)] object pDatasetSpec, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IDEBrowseOptions pBrowseOptions);
      }
 #endregion
}
