/*
 * Describes a geoprocessing server object through IServerObjectDescription, with a read-only Type
 * string and a client proxy CLSID looked up per connection type.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.GISClient;

namespace ESRI.ArcGIS.Geoprocessing
{
	[Guid("E99B6049-44B2-497C-89FC-86382514FC7B")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class GPServerObjectDescriptionClass : GPServerObjectDescription, IServerObjectDescription
	{
		public virtual extern string Type
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// This is a COM property that takes an argument, surfaced as a get_ method because a C#
		/// property can't take one; connType is passed by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern UID get_ClientProxyCLSID([In] esriAGSConnectionType connType);
	}
}
