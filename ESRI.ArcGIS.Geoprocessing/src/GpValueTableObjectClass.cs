/*
 * Wraps a COM value table object, with each member an extern method that the runtime forwards to
 * the coclass with this Guid. SetColumns takes a column count. Rows go in as VARIANTs through
 * AddRow and SetRow but come back from GetRow as a BSTR string. Single cells are read as strings
 * and written as VARIANTs by row and column index. The whole table can also round-trip through one
 * string, or be filled from an IGPValueTable interface through Populate.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// ValueTableObject class definition
   /// </summary>
   [ComImport, Guid("028F4A55-E40A-4EF4-BF01-DBD60F8A1D72"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
   public 
      #region class
      class GpValueTableObjectClass : GpValueTableObject, IGpValueTableObject
      {
         [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
         public virtual extern void SetColumns([In] int nColumns);

         /// <summary>
         /// The row is a ref object marshaled as a VARIANT; because it is marked In only, the
         /// marshaler does not copy any change back into the caller's variable.
         /// </summary>
         [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
         public virtual extern void AddRow([In, MarshalAs(UnmanagedType.Struct)] ref object row);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string GetRow([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string GetValue([In] int rowIndex, [In] int columnIndex);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
         public virtual extern void LoadFromString([In, MarshalAs(UnmanagedType.BStr)] string Value);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string ExportToString();

         [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
         public virtual extern void RemoveRow([In] int rowIndex);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
         public virtual extern void SetRow([In] int rowIndex, [In, MarshalAs(UnmanagedType.Struct)] ref object Value);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
         public virtual extern void SetValue([In] int rowIndex, [In] int columnIndex, [In, MarshalAs(UnmanagedType.Struct)] ref object Value);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
         public virtual extern void Populate([In, MarshalAs(UnmanagedType.Interface)] IGPValueTable pGpValueTable);
      }
      #endregion
}
