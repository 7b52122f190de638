using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// Class GPEnvironmentClass.
	/// CoClass for GPEnvironment.
	/// </summary>
	[ComImport, Guid("A422768B-9961-47C5-B42B-D6CC69A805C9"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPEnvironmentClass : GPEnvironment, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.Geoprocessing.IGPEnvironment, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.esriSystem.IXMLSerialize
	{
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

		#region GPEnvironment implementation

		//Adds an environment dependency.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddDependency([In, MarshalAs(UnmanagedType.BStr)] string Name);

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

		#region IXMLSerialize implementation

		//Serializes the object to XML.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		//Deserializes the object from XML.
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion
	}
}
