/*
 * Wraps a COM field mappings object whose managed members are extern methods that the runtime
 * routes to the coclass with this Guid. It holds an ordered set of field map objects. Tables are
 * added by name, and individual maps go in and out as IDispatch objects. Maps are addressed by int
 * index or found by field name, and the whole set can be written to and read back from a single
 * string.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// FieldMappingsObject class definition
   /// </summary>
   [ComImport, Guid("73D95803-A962-4CE9-BAA2-C02B44062AE4"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
   public 
      #region class
      class GpFieldMappingsObjectClass : GpFieldMappingsObject, IGpFieldMappingsObject
      {
         [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
         public virtual extern void AddTable([In, MarshalAs(UnmanagedType.BStr)] string Table);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
         public virtual extern void RemoveAll();

         /// <summary>
         /// The map travels as an IDispatch pointer, so the argument must be a COM object that
         /// exposes IDispatch; GetFieldMap hands maps back the same way, typed only as object.
         /// </summary>
         [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
         public virtual extern void AddFieldMap([In, MarshalAs(UnmanagedType.IDispatch)] object pFieldMap);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
         [return: MarshalAs(UnmanagedType.IDispatch)]
         public virtual extern object GetFieldMap([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
         public virtual extern void ReplaceFieldMap([In] int Index, [In, MarshalAs(UnmanagedType.IDispatch)] object pFieldMap);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
         public virtual extern void RemoveFieldMap([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
         public virtual extern int FindFieldMapIndex([In, MarshalAs(UnmanagedType.BStr)] string fieldName);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
         public virtual extern void LoadFromString([In, MarshalAs(UnmanagedType.BStr)] string valueText);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string ExportToString();
      }
 
      #endregion
}
