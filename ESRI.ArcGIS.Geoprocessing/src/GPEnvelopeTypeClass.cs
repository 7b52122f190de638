using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// Class GPEnvelopeTypeClass.
	/// CoClass for GPEnvelopeType.
	/// </summary>
	[ComImport, Guid("537CE430-2F16-4E6B-862E-72304F451499"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPEnvelopeTypeClass : GPEnvelopeType, ESRI.ArcGIS.Geodatabase.IGPDataType, ESRI.ArcGIS.Geoprocessing.IGPEnvelopeType, ESRI.ArcGIS.esriSystem.IClone
	{
		#region GPDataType implementation

		//Returns the name of the data type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return : MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_Name();

		//Returns the display name of the data type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return : MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_DisplayName();

		//Returns the automation class ID of the data type for object construction.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return : MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.UID get_ControlCLSID();

		//Returns the full name of the data type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return : MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IName get_FullName();

		//Returns the help file for the data type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return : MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_HelpFile();

		//Returns the help topic ID for the data type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_HelpContext();

		//Returns the metadata file for the data type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return : MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_MetadataFile();

		//Creates a new value for the given data type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return : MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPValue CreateValue([In, MarshalAs(UnmanagedType.BStr)] string text);

		//Validates whether the data type is permissible for the current data type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return : MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType Type);

		//Validates whether the value and its data type are permissible for the current data type.
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return : MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain Domain);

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
	}
}
