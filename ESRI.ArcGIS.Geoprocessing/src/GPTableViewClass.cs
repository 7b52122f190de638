/*
 * Exposes a native geoprocessing table view value to managed code, with each extern InternalCall
 * member forwarded to the COM object. Besides text, clone and persistence support, it accepts
 * object IDs one at a time into a FID set. It also answers named property queries through
 * Describe. State persists either as XML through Serialize and Deserialize or as a binary stream
 * through the IPersistStream members.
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
   /// ComImport with this Guid lets new GPTableViewClass() create the COM coclass by CLSID.
   /// </summary>
   [ComImport]
   [TypeLibType(TypeLibTypeFlags.FCanCreate)]
   [ClassInterface(ClassInterfaceType.None)]
   [Guid("CF0816ED-A6A0-4AC1-B8F1-192B3291A853")]
   public class GPTableViewClass : GPTableView, IGPTableView, ESRI.ArcGIS.Geodatabase.IGPDescribe, IXMLSerialize, IClone, ESRI.ArcGIS.Geodatabase.IGPValue, IPersistStream
   {
     /// <summary>
     /// This adds one object ID to the view's FID set, so callers add rows one call at a time.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void AddToFIDSet(int oid);

     public extern virtual ESRI.ArcGIS.Geodatabase.IGPDataType DataType
     {
       [MethodImpl(MethodImplOptions.InternalCall)]
       get;
     }

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual bool IsEmpty();

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Empty();

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual string GetAsText();

     /// <summary>
     /// The parse result comes back as an IGPMessage rather than a flag.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText(string text);

     /// <summary>
     /// This returns the property named by Name as a plain object, so callers must cast the result
     /// to the type they expect.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual object Describe(string Name);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Serialize(IXMLSerializeData data);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Deserialize(IXMLSerializeData data);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual IClone Clone();

     /// <summary>
     /// This copies src's properties into this object instead of replacing the caller's reference.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Assign(IClone src);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual bool IsEqual(IClone other);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual bool IsIdentical(IClone other);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void GetClassID(out Guid pClassID);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void IsDirty();

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Load(IStream pstm);

     /// <summary>
     /// Under IPersistStream, a nonzero fClearDirty clears the dirty state once writing is done,
     /// and Load reads back what Save wrote.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Save(IStream pstm, int fClearDirty);

     /// <summary>
     /// This gives an upper bound on the bytes Save writes, which is used to size the stream ahead
     /// of time.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void GetSizeMax(out _ULARGE_INTEGER pcbSize);
   }
}
