/*
 * Exposes a COM coclass whose two extern methods forward to the object created from its Guid. Each
 * takes a parent window handle and a server connection name, and each returns an
 * IAGSObjectCreationProperties interface.
 */
namespace ESRI.ArcGIS.CatalogUI
{

    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using ESRI.ArcGIS.Catalog;

    [Guid("216DA6F2-116E-4AE7-9634-C6986654B46E")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class AGSObjectAdminDialogClass : AGSObjectAdminDialog, IAGSObjectAdminDialog, IAGSObjectAdminDialog2
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IAGSObjectCreationProperties DoModalCreateServerObject([In(), ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent, [In(), MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.GISClient.IAGSServerConnectionName pServerConnName);

        /// <summary>
        /// Takes the same parameters as DoModalCreateServerObject, plus a folder name marshaled as
        /// a BStr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IAGSObjectCreationProperties DoModalCreateService([In(), ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent, [In(), MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.GISClient.IAGSServerConnectionName pServerConnName, [In(), MarshalAs(UnmanagedType.BStr)] string folderName);
    }
}
