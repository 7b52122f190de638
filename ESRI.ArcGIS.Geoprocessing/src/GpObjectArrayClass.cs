/*
 * Wraps a COM array of objects, with every member an extern method that the runtime forwards to
 * the coclass named by the Guid. Elements cross as IDispatch pointers and are addressed by an int
 * Element index for get, insert, replace and remove, while Reset and Next take no index at all.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// ObjectArrayObject class definition
   /// </summary>
   [ComImport, Guid("6400D6EC-7E55-429B-8806-1F9A7CA21D96"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
   public 
      #region class
      class GpObjectArrayClass : GpObjectArray, IGpObjectArray
      {
         [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
         public virtual extern void Add([In, MarshalAs(UnmanagedType.IDispatch)] object pObject);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
         [return: MarshalAs(UnmanagedType.IDispatch)]
         public virtual extern object GetObject([In] int Element);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
         public virtual extern void Reset();

         /// <summary>
         /// Unlike GetObject, this takes no index, so the COM object alone, through state it keeps
         /// between calls, decides which object comes back.
         /// </summary>
         [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
         [return: MarshalAs(UnmanagedType.IDispatch)]
         public virtual extern object Next();

         [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
         public virtual extern void Remove([In] int Element);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
         public virtual extern void RemoveAll();

         [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
         public virtual extern void Insert([In] int Element, [In, MarshalAs(UnmanagedType.IDispatch)] object pObject);

         [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
         public virtual extern void Replace([In] int Element, [In, MarshalAs(UnmanagedType.IDispatch)] object pObject);

         /// <summary>
         /// Takes the source as the IGpObjectArray interface rather than IDispatch, so the argument
         /// must be another array object of this kind.
         /// </summary>
         [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
         public virtual extern void Clone([In, MarshalAs(UnmanagedType.Interface)] IGpObjectArray pSrcObj);
      }
 
      #endregion
}
