/*
 * COM cursor over catalog objects. Current gives an object, CurrentPos can be read or moved, and
 * Count gives the total.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to GxCRFObjectEnumerator.
    /// </summary>
    [ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("9C204F5E-59B2-475A-A52B-37B0F750F0F6")]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    public interface IGxObjectEnumerator
    {
        [DispId(1610678272)]
        ESRI.ArcGIS.Catalog.IGxObject Current { [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// CurrentPos is the only writable member, so the cursor is positioned by setting it.
        /// </summary>
        [DispId(1610678273)]
        int CurrentPos { get; [param: In] set; }

        [DispId(1610678275)]
        int Count { get; }
    }
}
