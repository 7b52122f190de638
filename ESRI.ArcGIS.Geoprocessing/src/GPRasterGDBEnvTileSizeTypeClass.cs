/*
 * Wraps a COM class whose CLSID is given in the Guid attribute, so constructing
 * GPRasterGDBEnvTileSizeTypeClass with new activates that COM object and every member call is
 * forwarded to it. The members fall into two groups: the IGPDataType ones, which describe the data
 * type and turn text or values into geoprocessing values and validation messages, and the IClone
 * ones, which copy and compare instances. No state is kept on the managed side; each property and
 * method is an extern whose work happens in the COM object.
 */
namespace ESRI.ArcGIS.Geoprocessing
{

	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	using ESRI.ArcGIS.esriSystem;
	using ESRI.ArcGIS.Geoprocessing;
	using ESRI.ArcGIS.Geodatabase;

  
	/// <summary>
	/// ClassInterfaceType.None means no class interface is generated, so COM callers reach this
	/// object only through the interfaces it lists.
	/// </summary>
	[
	ComImport()
	, Guid("C3778095-767D-43E1-8764-6E2EB67031CD")
	, ClassInterface(ClassInterfaceType.None)
	]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)] 
	public class GPRasterGDBEnvTileSizeTypeClass : GPRasterGDBEnvTileSizeType, IGPRasterGDBEnvTileSizeType, IGPDataType, IClone
	{
		public virtual extern string Name
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)] 
			get;
		}
		public virtual extern string DisplayName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)] 
			get;
		}
		public virtual extern UID ControlCLSID
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[return: MarshalAs(UnmanagedType.Interface)] 
			get;
		}
		public virtual extern IName FullName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[return: MarshalAs(UnmanagedType.Interface)] 
			get;
		}
		public virtual extern string HelpFile
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)] 
			get;
		}
		public virtual extern int HelpContext
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		public virtual extern string MetadataFile
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)] 
			get;
		}
		/// <summary>
		/// Parses text into a value of this data type; the text crosses to the COM object as a BSTR
		/// and the result comes back as an interface pointer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IGPValue CreateValue([MarshalAs(UnmanagedType.BStr), In] string text);
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IGPMessage ValidateDataType([MarshalAs(UnmanagedType.Interface), In] IGPDataType Type);
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IGPMessage ValidateValue([MarshalAs(UnmanagedType.Interface), In] IGPValue Value, [MarshalAs(UnmanagedType.Interface), In] IGPDomain Domain);
		[MethodImpl(MethodImplOptions.InternalCall)]
		
		[return: MarshalAs(UnmanagedType.Interface)] 
		public virtual extern IClone Clone();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([MarshalAs(UnmanagedType.Interface), In] IClone src);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([MarshalAs(UnmanagedType.Interface), In] IClone other);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([MarshalAs(UnmanagedType.Interface), In] IClone other);
	}

}
