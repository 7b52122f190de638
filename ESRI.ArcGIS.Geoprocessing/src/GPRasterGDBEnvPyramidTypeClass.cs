/*
 * Wraps a native COM class that describes a geoprocessing data type rather than holding a value.
 * It implements IGPDataType and IClone, and each member is an extern InternalCall stub that
 * forwards to the native object. Its read-only properties report names, help and metadata
 * locations and a control class identifier. CreateValue builds an IGPValue from text, and IGPValue
 * is the interface the value wrappers in this namespace implement. The two Validate methods check
 * a candidate type, or a value against a domain. Instances are created with new through the Guid
 * and are reached only through their interfaces, since no class interface is generated.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// CLSID = {59BA607A-071B-44F3-806E-CD4751C49EB9}
	/// </summary>
	[ComImport]
	[Guid("59BA607A-071B-44F3-806E-CD4751C49EB9")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType((short)0x2)]
	public class GPRasterGDBEnvPyramidTypeClass:GPRasterGDBEnvPyramidType,IGPRasterGDBEnvPyramidType,ESRI.ArcGIS.Geodatabase.IGPDataType,ESRI.ArcGIS.esriSystem.IClone
	{
		/// <summary>
		/// Every property in this group declares only a getter, so none can be assigned from
		/// managed code; strings arrive as BSTRs.
		/// </summary>
		extern public virtual string Name{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]get;}
		extern public virtual string DisplayName{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]get;}
		extern public virtual ESRI.ArcGIS.esriSystem.UID ControlCLSID{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		extern public virtual ESRI.ArcGIS.esriSystem.IName FullName{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		extern public virtual string HelpFile{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]get;}
		extern public virtual int HelpContext{[MethodImpl(MethodImplOptions.InternalCall)]get;}
		extern public virtual string MetadataFile{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]get;}
		/// <summary>
		/// The text goes in as a BSTR, and the new value comes back as an IGPValue interface
		/// pointer, not as a concrete wrapper class.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]extern public virtual ESRI.ArcGIS.Geodatabase.IGPValue CreateValue([In, MarshalAs(UnmanagedType.BStr)] string  text);
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]extern public virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType  Type);
		/// <summary>
		/// Both the value and the domain pass as COM interface pointers, and the verdict comes back
		/// as an IGPMessage.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]extern public virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue  Value, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain  Domain);
		/// <summary>
		/// Clone returns IClone, so callers cast the copy to IGPDataType or another interface to
		/// use it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]extern public virtual ESRI.ArcGIS.esriSystem.IClone Clone();
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone  src);
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone  other);
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone  other);
	
	
	
	}
}
