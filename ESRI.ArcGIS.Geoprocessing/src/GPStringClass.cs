/*
 * Exposes a native geoprocessing string value to managed code, with every call forwarded by the
 * runtime to the COM object through extern InternalCall members. Beyond the usual value interface
 * it also implements IGPVariant. Callers can round-trip it as text, copy it through IClone, and
 * persist it to XML or to a binary stream through IPersistStream.
 */
using ESRI.ArcGIS;
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{
   /// <summary>
   /// ComImport plus this Guid lets new GPStringClass() create the COM coclass by CLSID.
   /// </summary>
   [ComImport]
   [TypeLibType(TypeLibTypeFlags.FCanCreate)]
   [ClassInterface(ClassInterfaceType.None)]
   [Guid("6A348533-B667-4A05-ABB0-0024110D17F0")]
   public class GPStringClass : GPString, IGPString, IXMLSerialize, IClone, IGPVariant, ESRI.ArcGIS.Geodatabase.IGPValue, IPersistStream
   {
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual bool IsEmpty();

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Empty();

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual string GetAsText();

     /// <summary>
     /// This returns an IGPMessage rather than a flag, so callers check the message for the parse
     /// result.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText(string text);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual IClone Clone();

     /// <summary>
     /// This copies src's properties into this object instead of replacing the reference held by
     /// callers.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Assign(IClone src);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual bool IsEqual(IClone other);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual bool IsIdentical(IClone other);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Serialize(IXMLSerializeData data);

     /// <summary>
     /// This reads state in the XML form that Serialize writes, so the two must stay paired.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Deserialize(IXMLSerializeData data);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void GetClassID(out Guid pClassID);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void IsDirty();

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Load(IStream pstm);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Save(IStream pstm, int fClearDirty);

     /// <summary>
     /// This gives an upper bound on the bytes Save will write, which is used to size a stream
     /// beforehand.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void GetSizeMax(out _ULARGE_INTEGER pcbSize);

     public extern virtual ESRI.ArcGIS.Geodatabase.IGPDataType DataType
     {
       [MethodImpl(MethodImplOptions.InternalCall)]
       get;
     }
   }
}
