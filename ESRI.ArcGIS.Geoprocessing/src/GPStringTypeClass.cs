/*
 * Exposes the native data type object for geoprocessing strings. It reports the type's names, help
 * and metadata, creates string values from text and validates values and other types against
 * itself. All members are extern InternalCall, so the COM object performs each operation.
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
   /// The Guid is the CLSID used when new GPStringTypeClass() creates the COM object.
   /// </summary>
   [ComImport]
   [TypeLibType(TypeLibTypeFlags.FCanCreate)]
   [ClassInterface(ClassInterfaceType.None)]
   [Guid("33292DAC-A6C4-40E3-89FA-F20FC4EC6EB9")]
   public class GPStringTypeClass : GPStringType, ESRI.ArcGIS.Geodatabase.IGPDataType, IGPStringType, IClone
   {
     public extern virtual string Name
     {
       [MethodImpl(MethodImplOptions.InternalCall)]
       get;
     }

     /// <summary>
     /// DisplayName is the user-facing label, while Name identifies the type.
     /// </summary>
     public extern virtual string DisplayName
     {
       [MethodImpl(MethodImplOptions.InternalCall)]
       get;
     }

     /// <summary>
     /// This is the UID of the COM control used to edit values of this type.
     /// </summary>
     public extern virtual ESRI.ArcGIS.esriSystem.UID ControlCLSID
     {
       [MethodImpl(MethodImplOptions.InternalCall)]
       get;
     }

     public extern virtual IName FullName
     {
       [MethodImpl(MethodImplOptions.InternalCall)]
       get;
     }

     public extern virtual string HelpFile
     {
       [MethodImpl(MethodImplOptions.InternalCall)]
       get;
     }

     public extern virtual int HelpContext
     {
       [MethodImpl(MethodImplOptions.InternalCall)]
       get;
     }

     public extern virtual string MetadataFile
     {
       [MethodImpl(MethodImplOptions.InternalCall)]
       get;
     }

     /// <summary>
     /// This builds a new IGPValue of this type from text.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual ESRI.ArcGIS.Geodatabase.IGPValue CreateValue(string text);

     /// <summary>
     /// This reports through an IGPMessage whether the given data type is compatible with this one.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType(ESRI.ArcGIS.Geodatabase.IGPDataType Type);

     /// <summary>
     /// This validates Value against this type and Domain, returning the outcome as an IGPMessage.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue(ESRI.ArcGIS.Geodatabase.IGPValue Value, ESRI.ArcGIS.Geodatabase.IGPDomain Domain);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual IClone Clone();

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual void Assign(IClone src);

     /// <summary>
     /// This compares content, while IsIdentical asks whether other is the same object.
     /// </summary>
     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual bool IsEqual(IClone other);

     [MethodImpl(MethodImplOptions.InternalCall)]
     public extern virtual bool IsIdentical(IClone other);
   }
}
