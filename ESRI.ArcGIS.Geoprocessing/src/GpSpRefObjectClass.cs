/*
 * Wraps a COM object whose members are extern methods that the runtime routes to the coclass with
 * this Guid. The setters pair a false origin with units, or take minimum and maximum bounds as a
 * domain, separately for XY, Z and M. Create takes no argument, and CreateFromFile takes one file
 * path string.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// Summary for the GpSpRefObject class
   /// </summary>
  [ComImport, Guid("BAAF3EDA-4828-4F31-9240-091CC27AD380")]
   [ClassInterface(ClassInterfaceType.None)]
   [TypeLibType(TypeLibTypeFlags.FCanCreate)]
   public class GpSpRefObjectClass : GpSpRefObject,IGpSpRefObject
   {
      /// <summary>
      /// get_Longitude and set_Longitude share DispId 34 because the get and put accessors of a COM
      /// property use one dispatch ID; here they appear as two plain methods rather than as a C#
      /// property.
      /// </summary>
      [MethodImpl(MethodImplOptions.InternalCall), DispId(34)]
      public virtual extern double get_Longitude();

      [MethodImpl(MethodImplOptions.InternalCall), DispId(110)]
      public virtual extern void SetFalseOriginAndUnits([In] double falseX, [In] double falseY, [In] double xyUnits);

      [MethodImpl(MethodImplOptions.InternalCall), DispId(111)]
      public virtual extern void SetZFalseOriginAndUnits([In] double falseZ, [In] double zUnits);

      [MethodImpl(MethodImplOptions.InternalCall), DispId(112)]
      public virtual extern void SetMFalseOriginAndUnits([In] double falseM, [In] double mUnits);

      [MethodImpl(MethodImplOptions.InternalCall), DispId(113)]
      public virtual extern void SetDomain([In] double XMin, [In] double YMin, [In] double XMax, [In] double YMax);

      [MethodImpl(MethodImplOptions.InternalCall), DispId(114)]
      public virtual extern void SetZDomain([In] double ZMin, [In] double ZMax);

      [MethodImpl(MethodImplOptions.InternalCall), DispId(115)]
      public virtual extern void SetMDomain([In] double MMin, [In] double MMax);

      [MethodImpl(MethodImplOptions.InternalCall), DispId(34)]
      public virtual extern void set_Longitude([In] double Longitude);

      [MethodImpl(MethodImplOptions.InternalCall), DispId(50)]
      public virtual extern void CreateFromFile([In, MarshalAs(UnmanagedType.BStr)] string prjFile);

      [MethodImpl(MethodImplOptions.InternalCall), DispId(51)]
      public virtual extern void Create();
   }
}
