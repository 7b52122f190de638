/*
 * Wraps a native geoprocessing raster layer value for .NET through COM interop. Creating the
 * GPRasterDataLayer interface yields GPRasterDataLayerClass through its CoClass attribute. It has
 * the same value, clone, stream and XML members as the raster data value. It adds GetRenderer from
 * the layer description interface. Every member is an extern InternalCall stub, so the native
 * object defines all behavior, including what counts as empty or equal.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// The interface also inherits IGPRasterData, so a layer value can be passed wherever plain
	/// raster data is expected.
	/// </summary>
	[ComImport, CoClass(typeof(GPRasterDataLayerClass))]
	[Guid("FF917E83-04F9-4328-A336-2CFD3C12D889")]
	public interface GPRasterDataLayer : IGPValue, IGPRasterDataLayer, IGPLayerDescription, IGPRasterData, IClone, IPersistStream, IXMLSerialize
	{
	}

	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("FF917E83-04F9-4328-A336-2CFD3C12D889")]
	public class GPRasterDataLayerClass : GPRasterDataLayer, IGPValue, IGPRasterDataLayer, IGPLayerDescription, IGPRasterData, IClone, IPersistStream, IXMLSerialize
	{
		public virtual extern IGPDataType DataType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEmpty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Empty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsText();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IGPMessage SetAsText([In] [MarshalAs(UnmanagedType.BStr)] string text);

		/// <summary>
		/// GetRenderer is marshaled as IUnknown and typed as object. Callers have to cast the
		/// result to the renderer interface they intend to use.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IUnknown)]
		public virtual extern object GetRenderer();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IClone Clone();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Assign([In] [MarshalAs(UnmanagedType.Interface)] IClone src);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsEqual([In] [MarshalAs(UnmanagedType.Interface)] IClone other);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool IsIdentical([In] [MarshalAs(UnmanagedType.Interface)] IClone other);

		/// <summary>
		/// The IPersistStream members match those of the plain raster value. Save again takes
		/// fClearDirty as an int carrying a COM BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetClassID(out Guid pClassID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsDirty();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save([In] [MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);

		/// <summary>
		/// XML serialization goes through IXMLSerializeData, and the native object chooses what it
		/// writes and reads.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Serialize([In] [MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deserialize([In] [MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);
	}
}
