/*
 * Declares two COM interop interfaces whose members have no managed body and are served by the COM
 * object behind them. IGpDescribeGeometry reads a geometry's description, mostly as BSTR strings
 * plus a few numeric values, a part object and the underlying IGeometry. IGpDescribeIndex reads an
 * index's name, its flags and its fields.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// With no InterfaceType attribute, a ComImport interface is treated as dual, so declaration
	/// order sets the vtable slots. Reordering or removing members shifts every later call.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FOleAutomation | TypeLibTypeFlags.FDispatchable), Guid("27DFFB2E-7B69-4DDE-8ACA-42B14E37C5F0")]
	public interface IGpDescribeGeometry
	{
		[DispId(1)]
		string Type
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		[DispId(2)]
		string Extent
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		/// <summary>
		/// Written as a method because the getter takes an optional by-ref argument, which a C#
		/// property cannot declare. The argument is marshalled as a VARIANT.
		/// </summary>
		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string get_Centroid([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object pInside);

		/// <summary>
		/// DispIds 14 and 15 sit here, between 3 and 4, so the vtable slot follows this position in
		/// the declaration, not the DispId.
		/// </summary>
		[DispId(14)]
		string TrueCentroid 
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		[DispId(15)]
		string LabelPoint
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		[DispId(4)]
		string FirstPoint
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		[DispId(5)]
		string LastPoint
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		[DispId(6)]
		double Area
		{
			[MethodImpl(MethodImplOptions.InternalCall)] get;
		}

		[DispId(7)]
		double Length
		{
			[MethodImpl(MethodImplOptions.InternalCall)] get;
		}

		/// <summary>
		/// Returned as a string rather than a bool, so callers must compare or parse the text.
		/// </summary>
		[DispId(8)]
		string IsMultipart
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		[DispId(9)]
		int PartCount
		{
			[MethodImpl(MethodImplOptions.InternalCall)] get;
		}

		/// <summary>
		/// Takes an optional part selector passed by reference as a VARIANT, and returns an
		/// IDispatch object that callers must cast or late-bind.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] 
		object GetPart([In, Optional, MarshalAs(UnmanagedType.Struct)] ref object part);

		[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)]
		ESRI.ArcGIS.Geometry.IGeometry GetGeometry();

		[DispId(12)]
		string HullRectangle
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		[DispId(13)]
		int PointCount
		{
			[MethodImpl(MethodImplOptions.InternalCall)] get;
		}
	}

	[ComImport, Guid("B6DA9AD5-C907-403A-A1B6-7CF2CCBA0D54"), TypeLibType(TypeLibTypeFlags.FOleAutomation | TypeLibTypeFlags.FDispatchable)]
	public interface IGpDescribeIndex
	{
		[DispId(1)]
		string Name 
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		/// <summary>
		/// Like IsMultipart, these flags come back as strings, not booleans.
		/// </summary>
		[DispId(2)]
		string IsAscending
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		[DispId(3)]
		string IsUnique 
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get;
		}

		[DispId(4)]
		IGpEnumObject Fields 
		{
			[MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get;
		}
	}
}
