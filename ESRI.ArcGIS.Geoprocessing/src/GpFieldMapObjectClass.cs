/*
 * Wraps a COM field map object: the class has no managed logic, and the runtime routes every call
 * to the coclass named by the Guid. The object keeps a list of input fields, each identified by a
 * table name and a field name and carrying start and end text positions. AddInputField adds an
 * entry, and FindInputFieldIndex turns a table and field pair into the int index that the Get, Set
 * and Remove methods take.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// FieldMapObject class definition
   /// </summary>
   [ComImport,Guid("878AA0CF-3BDE-42D3-B244-0CEAF6C785FF"),ClassInterface(ClassInterfaceType.None),TypeLibType(TypeLibTypeFlags.FCanCreate)]
   public 
      #region class
      class GpFieldMapObjectClass : GpFieldMapObject, IGpFieldMapObject
      {
         /// <summary>
         /// The two text values are optional ref object arguments marshaled as VARIANTs; because of
         /// the In attribute, the marshaler copies them in only, so any change made on the COM side
         /// does not flow back into the caller's variables.
         /// </summary>
         [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
         public virtual extern void AddInputField([In, MarshalAs(UnmanagedType.BStr)] string Table, [In, MarshalAs(UnmanagedType.BStr)] string Field, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object pStartTextValue, [In, Optional, MarshalAs(UnmanagedType.Struct)] ref object pEndTextValue);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string GetInputTableName([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string GetInputFieldName([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
         public virtual extern int GetStartTextPosition([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
         public virtual extern int GetEndTextPosition([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
         public virtual extern void RemoveAll();

         [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
         public virtual extern void RemoveInputField([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
         public virtual extern int FindInputFieldIndex([In, MarshalAs(UnmanagedType.BStr)] string Table, [In, MarshalAs(UnmanagedType.BStr)] string Field);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(15)]
         public virtual extern void SetStartTextPosition([In] int Index, [In] int start);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(16)]
         public virtual extern void SetEndTextPosition([In] int Index, [In] int end);
      }
      #endregion
}
