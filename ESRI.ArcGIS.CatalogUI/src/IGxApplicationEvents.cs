using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using ESRI.ArcGIS;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.CatalogUI
{
    /// <summary>
    /// Default interface for GxApplicationEvents. This interface is a default.
    /// </summary>
    [ComImport]
    [Guid("979FEA13-D5AE-11D2-9F28-00C04F6BC69E")]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IGxApplicationEvents
    {
        void OnClipboardChanged();
    
        void OnViewChanged();
    }
}
