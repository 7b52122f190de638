/*
 * Wraps a COM object whose only members here move a single BSTR string in through LoadFromString
 * and out through ExportToString. Both are extern calls that the runtime forwards to the coclass
 * with this Guid, so all the parsing and formatting happens on the COM side.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// Summary for the GpRandomNumberGeneratorObject class
   /// </summary>
      [ComImport, Guid("19E2ACFC-ECC3-43BA-8E08-FCBB21AD39B3")]
   [ClassInterface(ClassInterfaceType.None)]
   [TypeLibType(TypeLibTypeFlags.FCanCreate)]
   public class GpRandomNumberGeneratorObjectClass : GpRandomNumberGeneratorObject, IGpRandomNumberGeneratorObject
   {
      [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
      public virtual extern void LoadFromString([In, MarshalAs(UnmanagedType.BStr)] string valueText);

      [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
      [return: MarshalAs(UnmanagedType.BStr)]
      public virtual extern string ExportToString();
   }
}
