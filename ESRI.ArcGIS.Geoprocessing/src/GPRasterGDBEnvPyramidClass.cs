/*
 * Exposes a native geoprocessing value object to managed code: the Guid attribute names the COM
 * class that new creates, and every member is an extern InternalCall stub with no managed body, so
 * each call is forwarded to the native object. The members fall into four roles: IGPValue for text
 * form and emptiness, IClone for copying and comparison, IXMLSerialize for XML, and IPersistStream
 * for binary streams. ClassInterface None generates no class interface, so late-bound callers
 * reach the object only through those interfaces.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;


namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// CLSID = {23FB67CA-72AD-4A7B-B4AC-3705C1C5D6CF}
	/// </summary>
	[ComImport]
	[Guid("23FB67CA-72AD-4A7B-B4AC-3705C1C5D6CF")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType((short)0x2)]
	public class GPRasterGDBEnvPyramidClass:GPRasterGDBEnvPyramid,IGPRasterGDBEnvPyramid,ESRI.ArcGIS.Geodatabase.IGPValue,ESRI.ArcGIS.esriSystem.IClone,ESRI.ArcGIS.esriSystem.IXMLSerialize,ESRI.ArcGIS.esriSystem.IPersistStream
	{
		/// <summary>
		/// Only a getter is declared, so this is read-only here; the descriptor comes back as an
		/// IGPDataType interface pointer, which is the interface the type wrappers in this
		/// namespace implement.
		/// </summary>
		extern public virtual ESRI.ArcGIS.Geodatabase.IGPDataType DataType{[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get;}
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual bool IsEmpty();
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void Empty();
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]extern public virtual string  GetAsText();
		/// <summary>
		/// The text crosses as a BSTR, and the outcome comes back as an IGPMessage interface
		/// pointer rather than a success flag.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]extern public virtual ESRI.ArcGIS.Geodatabase.IGPMessage  SetAsText([In, MarshalAs(UnmanagedType.BStr)] string  text);
		[MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]extern public virtual ESRI.ArcGIS.esriSystem.IClone  Clone();
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void  Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone  src);
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual bool  IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone  other);
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual bool  IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone  other);
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void  Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData  data);
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void  Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData  data);
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void  GetClassID(out System.Guid pClassID);
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void  IsDirty();
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void  Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream  pstm);
		/// <summary>
		/// fClearDirty is a COM BOOL carried as an int; under IPersistStream a nonzero value clears
		/// the dirty state after the write.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void  Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream  pstm, [In] int fClearDirty);
		[MethodImpl(MethodImplOptions.InternalCall)]extern public virtual void  GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);


	}
}
