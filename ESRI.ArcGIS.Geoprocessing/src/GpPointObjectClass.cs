/*
 * Wraps a COM point object: SetPoint passes a geometry IPoint interface into it, and Clone takes
 * another IGpPointObject as its source, with the runtime forwarding both extern calls to the
 * coclass named by the Guid.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// PointObject class definition
   /// </summary>
   [ComImport,Guid("8E2E062C-DB4A-47A3-BEF8-571961643923"),ClassInterface(ClassInterfaceType.None),TypeLibType(TypeLibTypeFlags.FCanCreate)]
   public 
      #region class
      class GpPointObjectClass : GpPointObject, IGpPointObject
      {
         [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
         public virtual extern void SetPoint([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.IPoint pPoint);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
         public virtual extern void Clone([In, MarshalAs(UnmanagedType.Interface)] IGpPointObject pSrcObj);
      }
      #endregion
}
