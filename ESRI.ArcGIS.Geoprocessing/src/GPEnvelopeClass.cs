using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// Class GPEnvelopeClass.
	/// CoClass for GPEnvelope.
	/// </summary>
	[ComImport, Guid("01A9676B-E251-4A40-8544-5E5B65E2983C"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPEnvelopeClass : GPEnvelope, ESRI.ArcGIS.Geodatabase.IGPValue, ESRI.ArcGIS.Geoprocessing.IGPEnvelope, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream
	{
		#region GPValue implementation

		//The GPType that defines the type of this Value.
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType { get; }

		//The Is Empty property indicates whether or not the value is empty.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();

		//The Empty method will empty the value.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Empty();

		//The GetAsText method is used to get the value as a string.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return : MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsText();

		//The SetAsText method will assume that the value is a string and convert to the type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return : MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In, MarshalAs(UnmanagedType.BStr)] string text);

		#endregion

		#region GPEnvelope implementation

		//Sets the extent for the GPEnvelope.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCoords([In] double XMin, [In] double YMin, [In] double XMax, [In] double YMax);

		#endregion

		#region IClone implementation

		//Returns a copy of this object.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return : MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		//Assigns the properties of the specified object to this object.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

		//Determines whether the property values of the specified object have the same property values as this object.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

		//Determines whether the specified object is the same object instance.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

		#endregion

		#region IXMLSerialize implementation

		//Serializes the object to XML.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		//Deserializes the object from XML.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion

		#region IPersistStream implementation

		//Returns the class ID for the component (CLSID) that is used in the Load and Save methods of this interface.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		//Indicates whether this instance of IPersistStream has been modified.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		//Loads an object from the stream into which it was previously saved.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);

		//Saves the object into the specified stream.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);

		//Retrieves the size of the stream required to save the object.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion
	}
}
