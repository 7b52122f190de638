/*
 * Binds this managed class to a COM coclass: ComImport with the Guid lets new create the COM
 * object, and each extern InternalCall method has no managed body, so the runtime forwards the
 * call to that object. Strings cross as BSTRs and indexes as plain ints. The members work on a
 * list of field entries held by the COM object, each with a field name, a new name, a visible
 * value and a split rule. Entries are read and written by int index and located by name, and the
 * whole list is saved to or restored from one string through ExportToString and LoadFromString.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// FieldInfoObject class definition
   /// The FieldInfoObject has methods to add, find, rename or remove fields.
   /// </summary>
   [ComImport, Guid("24472030-903C-4C0E-8F4E-2B652D6D8F53"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
   public 
      #region class
      class GpFieldInfoObjectClass : GpFieldInfoObject, IGpFieldInfoObject
      {
         /// <summary>
         /// All four arguments, including the visible value and the split rule, are passed as text,
         /// so the caller supplies them in string form rather than as bool or enum values.
         /// </summary>
         [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
         public virtual extern void AddField([In, MarshalAs(UnmanagedType.BStr)] string fieldName, [In, MarshalAs(UnmanagedType.BStr)] string newFieldName, [In, MarshalAs(UnmanagedType.BStr)] string Visible, [In, MarshalAs(UnmanagedType.BStr)] string SplitRule);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string GetFieldName([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string GetNewName([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string GetSplitRule([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string GetVisible([In] int Index);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
         public virtual extern void SetFieldName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Name);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
         public virtual extern void SetNewName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Name);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
         public virtual extern void SetSplitRule([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string rule);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
         public virtual extern void SetVisible([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Visible);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
         public virtual extern void RemoveField([In] int Index);

         /// <summary>
         /// Returns an int position that can be passed to the Get, Set and RemoveField methods; the
         /// COM object decides what comes back when no field matches.
         /// </summary>
         [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
         public virtual extern int FindFieldByName([In, MarshalAs(UnmanagedType.BStr)] string fieldName);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
         public virtual extern int FindFieldByNewName([In, MarshalAs(UnmanagedType.BStr)] string fieldName);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
         public virtual extern void LoadFromString([In, MarshalAs(UnmanagedType.BStr)] string Value);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(15)]
         [return: MarshalAs(UnmanagedType.BStr)]
         public virtual extern string ExportToString();
      }
      #endregion
}
