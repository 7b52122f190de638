using System;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{

	/// <summary>
	/// A coverage feature class type chooser domain that limits the user to a specific list of coverage feature class types.
	/// </summary>
	/// <remarks>
	/// <para><see cref="T:ESRI.ArcGIS.Geoprocessing.GPCoverageFeatureClassDomainClass" /> - A coverage feature class type
	/// chooser domain that limits the user to a specific list of coverage feature class types.</para>
	/// </remarks>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("3FE7B260-CE52-11D5-933A-0080C71A3226"), ClassInterface(ClassInterfaceType.None)]
	public class GPCoverageFeatureClassDomainClass : GPCoverageFeatureClassDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.Geodatabase.IGPDomain, IGPCoverageFeatureClassDomain
	{
		#region IClone Members

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IClone Clone();

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);

		#endregion

		#region IXMLSerialize Members

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);

		#endregion

		#region IPersistStream Members

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out System.Guid pClassID);

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);

		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);

		#endregion

		#region IGPDomain Members

		/// <summary>
		/// Method checks whether the value is a member of the domain.
		/// </summary>
		/// <param name="Value">The Value to check for membership in the Domain.</param>
		/// <returns>
		/// A geoprocessing message indicating whether Value is a member of Domain with a status of Information, Warning, or
		/// Error. If the Message is Information, Value is a member of Domain. If the Message is Warning, Value is not a
		/// member of Domain. If the Message is Error, then Value is not a valid Value for the Domain.
		/// </returns>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);

		#endregion

		#region IGPCoverageFeatureClassDomain Members

		/// <summary>
		/// Method to add a feature class type as a possible input.
		/// </summary>
		/// <param name="Type">The feature class type to be added to the possible type list.</param>
		/// <remarks>
		/// <para>The feature class type is used to control what types of coverage feature classes should be presented to the
		/// user as choices.</para>
		/// </remarks>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void AddType([In] ESRI.ArcGIS.DataSourcesFile.esriCoverageFeatureClassType Type);

		/// <summary>
		/// Method to delete a feature class type as a possible input.
		/// </summary>
		/// <param name="Type">The feature class type to be deleted from the possible type list.</param>
		/// <remarks>
		/// <para>The feature class type is used to control what types of coverage feature classes should be presented to the
		/// user as choices.</para>
		/// </remarks>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void DeleteType([In] ESRI.ArcGIS.DataSourcesFile.esriCoverageFeatureClassType Type);

		/// <summary>
		/// Method to retrieve the associated list based on the Domain's rules and settings.
		/// </summary>
		/// <param name="pValue">The optional IGPValue object that is used to supply additional information.</param>
		/// <returns>An Array object containing the list.</returns>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ESRI.ArcGIS.esriSystem.IArray MakeList([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);

		/// <summary>
		/// Allows topology checking to be turned on and off for a feature class topology.
		/// </summary>
		/// <param name="filter">
		/// True turns topology checking on, false turns the filter off.
		/// </param>
		/// <param name="Type">The feature class topology the filter applies to.</param>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void SetTopologyFilter([In] bool filter, [In] ESRI.ArcGIS.DataSourcesFile.esriFeatureClassTopology Type);

		#endregion
	}
}
