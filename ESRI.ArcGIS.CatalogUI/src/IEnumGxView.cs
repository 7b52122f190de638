/*
 * COM enumerator over IGxView objects, walked with Next and restarted with Reset.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface to the EnumGxView class.
    /// </summary>
    [Guid("D342626C-F9DA-11D3-A68D-0008C7D3AE8D")]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [ComImport]
    public interface IEnumGxView
    {
        /// <summary>
        /// With PreserveSig off, a success code such as S_FALSE is not passed back, so callers see
        /// only the returned view.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        IGxView Next();

        void Reset();
    }
}
