/*
 * Declares COM interfaces through which .NET code drives geoprocessing helper objects: a row and
 * field enumerator, field info and field map lists, an object array, a point, a random number
 * generator setting, a spatial reference builder and a value table. Each interface is ComImport
 * with no InterfaceType attribute, so the runtime treats it as dual and maps its members to vtable
 * slots in declaration order after the IDispatch slots. Reordering, inserting or removing a member
 * shifts every later call onto the wrong native method. Arguments are marshaled as each MarshalAs
 * states: BSTR for strings, and IDispatch or VARIANT for object values. Warning 1591 is silenced
 * because the members carry no XML docs.
 */
using System;
using System.Runtime;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using esriSystem = ESRI.ArcGIS.esriSystem;

#pragma warning disable 1591
namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// This interface is flagged FOleAutomation and FDispatchable but not FDual, and its members
	/// have no DispId. TypeLibType is only type-library metadata, so calls from C# still bind
	/// through the vtable order of the members below.
	/// </summary>
	[ComImport]
	[Guid("07B214DB-9FAE-4260-ACB1-1DBDEC489352")]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation | TypeLibTypeFlags.FDispatchable)]
	public interface IGpEnumObject
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Reset();

		/// <summary>
		/// Next returns its item marshaled as IDispatch and typed as object. A caller casts it to
		/// the interface it expects, and that cast performs a QueryInterface, which fails if the
		/// object lacks that interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object Next();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object NewRow();

		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetFields([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IFields Fields, [In][MarshalAs(UnmanagedType.BStr)] string wildCard, [In][MarshalAs(UnmanagedType.BStr)] string FieldType);

		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetIndexes([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IIndexes indexes, [In][MarshalAs(UnmanagedType.BStr)] string wildCard);

		/// <summary>
		/// COM receives the thirteen arguments in exactly this order. They include the int cookie,
		/// the update flag with its int updateType, the geometry type, the spatial reference, the
		/// hasM and hasZ flags and defaultZ. The bool parameters carry no MarshalAs, so COM interop
		/// sends them as VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetCursor([In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.ICursor cursor, [In] int cursorCookie, [In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IFields Fields, [In][MarshalAs(UnmanagedType.Interface)] IGPFieldInfo FieldInfo, [In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IRowBuffer pRowBuffer, [In][MarshalAs(UnmanagedType.Interface)] esriSystem.IPropertySet pRowSet, [In] bool update, [In] int updateType, [In] ESRI.ArcGIS.Geometry.esriGeometryType Type, [In][MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.ISpatialReference pSpRef, [In] bool hasM, [In] bool hasZ, [In] double defaultZ);

		/// <summary>
		/// UpdateRow, InsertRow and DeleteRow take the row as IDispatch, so the argument must be a
		/// COM object that exposes IDispatch. NewRow returns its object in the same form.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		void UpdateRow([In][MarshalAs(UnmanagedType.IDispatch)] object row);

		[MethodImpl(MethodImplOptions.InternalCall)]
		void InsertRow([In][MarshalAs(UnmanagedType.IDispatch)] object row);

		[MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteRow([In][MarshalAs(UnmanagedType.IDispatch)] object row);
	}

	/// <summary>
	/// Every member of this dual interface has an explicit DispId: 1, then 3 through 15. Late-bound
	/// callers invoke members by these numbers, so each must stay as given.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	[Guid("B8AA3D79-0605-49A9-B351-647FEA86BC94")]
	public interface IGpFieldInfoObject
	{
		/// <summary>
		/// Visible and SplitRule are passed as BSTR text rather than as bool or enum values.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		void AddField([In][MarshalAs(UnmanagedType.BStr)] string fieldName, [In][MarshalAs(UnmanagedType.BStr)] string newFieldName, [In][MarshalAs(UnmanagedType.BStr)] string Visible, [In][MarshalAs(UnmanagedType.BStr)] string SplitRule);

		/// <summary>
		/// The getters and setters below address an entry by its int Index, and their DispIds run 3
		/// to 10: first the four getters, then the four setters in the same field order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetFieldName([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetNewName([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetSplitRule([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(6)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetVisible([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(7)]
		void SetFieldName([In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string Name);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(8)]
		void SetNewName([In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string Name);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(9)]
		void SetSplitRule([In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string rule);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(10)]
		void SetVisible([In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string Visible);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(11)]
		void RemoveField([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(12)]
		int FindFieldByName([In][MarshalAs(UnmanagedType.BStr)] string fieldName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(13)]
		int FindFieldByNewName([In][MarshalAs(UnmanagedType.BStr)] string fieldName);

		/// <summary>
		/// LoadFromString and ExportToString carry the object's contents as a single BSTR, one in
		/// each direction.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(14)]
		void LoadFromString([In][MarshalAs(UnmanagedType.BStr)] string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(15)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ExportToString();
	}

	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	[Guid("7AFA67B8-09F0-4D5C-AE19-F2B7B3C8A167")]
	public interface IGpFieldMapObject
	{
		/// <summary>
		/// pStartTextValue and pEndTextValue are optional by-reference VARIANTs. With C# COM
		/// interop a caller may omit them, and the runtime then passes a missing-value VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(6)]
		void AddInputField([In][MarshalAs(UnmanagedType.BStr)] string Table, [In][MarshalAs(UnmanagedType.BStr)] string Field, [In, Optional][MarshalAs(UnmanagedType.Struct)] ref object pStartTextValue, [In, Optional][MarshalAs(UnmanagedType.Struct)] ref object pEndTextValue);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(7)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetInputTableName([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(8)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetInputFieldName([In] int Index);

		/// <summary>
		/// Start and end positions are plain 32-bit ints and use the same Index as
		/// GetInputTableName and GetInputFieldName. The DispIds jump from 10 to 12 between these
		/// getters and RemoveAll.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        System.Int32 GetStartTextPosition([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        System.Int32 GetEndTextPosition([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(12)]
		void RemoveAll();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(13)]
		void RemoveInputField([In] int Index);

		/// <summary>
		/// Both a table name and a field name are needed, so an input field is located by the pair,
		/// not by its field name alone.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(14)]
		int FindInputFieldIndex([In][MarshalAs(UnmanagedType.BStr)] string Table, [In][MarshalAs(UnmanagedType.BStr)] string Field);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(15)]
        void SetStartTextPosition([In] int Index, [In] System.Int32 start);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(16)]
        void SetEndTextPosition([In] int Index, [In] System.Int32 end);

    }
	
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	[Guid("3FDF95A7-B0D6-446A-BE8B-F2D75E801DA8")]
	public interface IGpFieldMappingsObject
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		void AddTable([In][MarshalAs(UnmanagedType.BStr)] string Table);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(6)]
		void RemoveAll();

		/// <summary>
		/// AddFieldMap and ReplaceFieldMap take the map as IDispatch, and GetFieldMap returns
		/// IDispatch typed as object, so callers cast the result back to the interface they need.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(7)]
		void AddFieldMap([In][MarshalAs(UnmanagedType.IDispatch)] object pFieldMap);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(8)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetFieldMap([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(9)]
		void ReplaceFieldMap([In] int Index, [In][MarshalAs(UnmanagedType.IDispatch)] object pFieldMap);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(10)]
		void RemoveFieldMap([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(11)]
		int FindFieldMapIndex([In][MarshalAs(UnmanagedType.BStr)] string fieldName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(12)]
		void LoadFromString([In][MarshalAs(UnmanagedType.BStr)] string valueText);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(13)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ExportToString();
	}

	/// <summary>
	/// Objects can be reached in two ways: by the int Element index (GetObject, Remove, Insert,
	/// Replace) and through the Reset and Next pair. Every object crosses the boundary as
	/// IDispatch.
	/// </summary>
	[ComImport]
	[Guid("02876181-9A06-4EF1-943A-15D337C2C90E")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IGpObjectArray
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		void Add([In][MarshalAs(UnmanagedType.IDispatch)] object pObject);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[DispId(3)]
		object GetObject([In] int Element);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		void Reset();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[DispId(5)]
		object Next();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(6)]
		void Remove([In] int Element);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(7)]
		void RemoveAll();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(8)]
		void Insert([In] int Element, [In][MarshalAs(UnmanagedType.IDispatch)] object pObject);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(9)]
		void Replace([In] int Element, [In][MarshalAs(UnmanagedType.IDispatch)] object pObject);

		/// <summary>
		/// Clone returns nothing and takes the source array as input, so the copy is made into the
		/// object it is called on rather than returned as a new one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(10)]
		void Clone([In][MarshalAs(UnmanagedType.Interface)] IGpObjectArray pSrcObj);
	}

	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	[Guid("D667C872-3903-4B29-9EB5-FEBF6739F1B8")]
	public interface IGpPointObject
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(6)]
		void SetPoint([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.IPoint pPoint);

		/// <summary>
		/// As with IGpObjectArray.Clone, the source point is the argument and the object receiving
		/// the call is the one that changes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(7)]
		void Clone([In, MarshalAs(UnmanagedType.Interface)] IGpPointObject pSrcObj);
	}

	[ComImport]
	[Guid("9DBDD887-24C3-413C-89FD-B6B5839D0D26")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IGpRandomNumberGeneratorObject
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		void LoadFromString([In][MarshalAs(UnmanagedType.BStr)] string valueText);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(3)]
		string ExportToString();
	}

	[ComImport]
	[Guid("20177B11-E8B3-4610-A492-F00AF2E817D3")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IGpSpRefObject
	{
		/// <summary>
		/// get_Longitude and set_Longitude share DispId 34 as a property get/put pair for late
		/// binding. In the vtable, however, they are the first and eighth members of this
		/// interface, so both must keep their declared positions.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(34)]
		double get_Longitude();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(110)]
		void SetFalseOriginAndUnits([In] double falseX, [In] double falseY, [In] double xyUnits);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(111)]
		void SetZFalseOriginAndUnits([In] double falseZ, [In] double zUnits);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(112)]
		void SetMFalseOriginAndUnits([In] double falseM, [In] double mUnits);

		/// <summary>
		/// The bounds are passed as XMin, YMin, XMax, YMax; a caller who writes them in XMin, XMax
		/// order swaps YMin and XMax without any type error.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(113)]
		void SetDomain([In] double XMin, [In] double YMin, [In] double XMax, [In] double YMax);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(114)]
		void SetZDomain([In] double ZMin, [In] double ZMax);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(115)]
		void SetMDomain([In] double MMin, [In] double MMax);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(34)]
		void set_Longitude([In] double Longitude);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(50)]
		void CreateFromFile([In][MarshalAs(UnmanagedType.BStr)] string prjFile);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(51)]
		void Create();
	}

	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	[Guid("527B0A11-811D-474C-B34E-919B560E72C0")]
	public interface IGpValueTableObject
	{
		/// <summary>
		/// SetColumns takes the column count as an int. AddRow, SetRow and SetValue take their data
		/// as VARIANTs by reference, while GetRow and GetValue return BSTR text.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		void SetColumns([In] int nColumns);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		void AddRow([In, MarshalAs(UnmanagedType.Struct)] ref object row);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(5)]
		string GetRow([In] int Index);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(6)]
		string GetValue([In] int rowIndex, [In] int columnIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(7)]
		void LoadFromString([In][MarshalAs(UnmanagedType.BStr)] string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(8)]
		string ExportToString();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(9)]
		void RemoveRow([In] int rowIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(10)]
		void SetRow([In] int rowIndex, [In, MarshalAs(UnmanagedType.Struct)] ref object Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(11)]
		void SetValue([In] int rowIndex, [In] int columnIndex, [In, MarshalAs(UnmanagedType.Struct)] ref object Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(13)]
		void Populate([In, MarshalAs(UnmanagedType.Interface)] IGPValueTable pGpValueTable);
	}

	/// <summary>
	/// ComVisible(false) hides this delegate from COM, and it receives a single bool. No interface
	/// in this file refers to it.
	/// </summary>
	[ComVisible(false)]
	public delegate void ILayerEvents_VisibilityChangedEventHandler([In] bool currentState);
}
#pragma warning restore 1591
