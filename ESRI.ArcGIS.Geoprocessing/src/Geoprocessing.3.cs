/*
 * Declares managed views of native geoprocessing COM interfaces for field mapping, file type
 * domains, user functions and their factories, tool wrappers, layers, line values, linear units, M
 * value domains and model tools; none of them has an implementation here. Each call passes through
 * the runtime's COM wrapper to a native object. Every interface is IUnknown based, so members bind
 * by their position after the three IUnknown slots, and the declaration order of each member,
 * property accessors included, must not change. The interfaces refer to one another: a field
 * mapping holds field maps, a factory hands out functions, the tool wrappers hold a function or a
 * model, and a line is built from points. No member uses PreserveSig, so a failing native result
 * reaches the caller as an exception rather than as a return code.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS;
using esriSystem = ESRI.ArcGIS.esriSystem;
using esriGeometry = ESRI.ArcGIS.Geometry;
using esriGeodatabase = ESRI.ArcGIS.Geodatabase;
using esriCarto = ESRI.ArcGIS.Carto;
using esriDataSourcesFile = ESRI.ArcGIS.DataSourcesFile;
namespace ESRI.ArcGIS.Geoprocessing
{
	#region Interfaces
	#region IGPFieldInfo2
	/// <summary>
	/// Field information used by a field map.
	/// </summary>
	[ComImport]
	[Guid("8C5EA59E-B50B-4898-8624-5EB777DBEC66")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFieldInfo2
	{
            /// <summary>
            /// Reads the merge rule of the entry chosen by Index; the enum crosses the boundary as
            /// its underlying integer.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            esriGPFieldMapMergeRule GetMergeRule([In] int Index);
            /// <summary>
            /// Writes the merge rule for the same Index that GetMergeRule reads, so the two form
            /// one per-entry setting.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetMergeRule([In] int Index, [In] esriGPFieldMapMergeRule Merge);
            /// <summary>
            /// The native BSTR result is converted to a managed string and freed by the marshaler,
            /// so the caller owns no native memory.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            string GetJoinDelimiter([In] int Index);
            /// <summary>
            /// The delimiter is marshaled as a BSTR for the duration of the call; Index selects the
            /// entry as in GetJoinDelimiter.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetJoinDelimiter([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string delimiter);
            /// <summary>
            /// Returns the start and end positions through two out ints instead of a return value.
            /// SetTextPos takes the same pair.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void GetTextPos([In] int Index, out int start, out int end);
            /// <summary>
            /// Takes the same start and end pair that GetTextPos returns for this Index.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetTextPos([In] int Index, [In] int start, [In] int end);
	}
	#endregion

	#region IGPFieldInfo3
	/// <summary>
	/// Field information used by a field map.
	/// </summary>
	[ComImport]
	[Guid("ECE4A21B-087A-4586-A554-13FAD0B6CCB3")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFieldInfo3
	{
            /// <summary>
            /// The alias comes back as a BSTR turned into a managed string; Index selects the entry
            /// as in the IGPFieldInfo2 members.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            string GetAliasName([In] int Index);
            /// <summary>
            /// Writes the alias that GetAliasName reads for the same Index.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetAliasName([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Alias);
	}
	#endregion

	#region IGPFieldInfoProperty2
	/// <summary>
	/// Interface for accessing the field info in a field map.
	/// </summary>
	[ComImport]
	[Guid("8FB38849-B524-4E75-819C-80E6152B2B9F")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFieldInfoProperty2
	{
            /// <summary>
            /// The same start and end pair as the indexed IGPFieldInfo2 members, but with no Index
            /// because it applies to a single field info.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void GetTextPos(out int start, out int end);
            /// <summary>
            /// Takes the same pair that the GetTextPos above returns.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetTextPos([In] int start, [In] int end);
	}
	#endregion

	#region IGPFieldMap
	/// <summary>
	/// A map of fields from multiple tables to a target table.
	/// </summary>
	[ComImport]
	[Guid("64DC7625-BB93-4CAD-BBCA-C4BF5E9F6807")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFieldMap
	{
            /// <summary>
            /// Clears the map's input fields in one call instead of repeated RemoveField calls.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void RemoveAll();
            /// <summary>
            /// Adds one table and field pair together with a start and end position. These are the
            /// same kind of pair that GetTextPos and SetTextPos later read and change by Index.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void AddInputField([In, MarshalAs(UnmanagedType.Interface)] esriGeodatabase.IDETable Table, [In, MarshalAs(UnmanagedType.Interface)] esriGeodatabase.IField Field, [In] int startPos, [In] int endPos);
            /// <summary>
            /// Looks up an input by table and field name and returns an int. Its value for a name
            /// that is not present is decided by the native object.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            int FindInputField([In, MarshalAs(UnmanagedType.Interface)] esriGeodatabase.IDETable Table, [In, MarshalAs(UnmanagedType.BStr)] string fieldName);
            /// <summary>
            /// Removes the input at Index. Index is a plain int, so callers hold positions, not
            /// references.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void RemoveField([In] int Index);
            /// <summary>
            /// Returns the field part of the input at Index as a COM interface pointer wrapped for
            /// managed use.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            esriGeodatabase.IField GetField([In] int Index);
            /// <summary>
            /// Returns the table part of the input at Index; GetField with the same Index gives the
            /// matching field.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            esriGeodatabase.IDETable GetTable([In] int Index);
            /// <summary>
            /// Reads the start and end positions of the input at Index through out parameters.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void GetTextPos([In] int Index, out int start, out int end);
            /// <summary>
            /// Changes the positions that AddInputField set for the input at Index.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetTextPos([In] int Index, [In] int start, [In] int end);
	}
	#endregion

	#region IGPFieldMapping
	/// <summary>
	/// Collection of FieldMaps for each field in the target table.
	/// </summary>
	[ComImport]
	[Guid("7EE8D0E1-D24A-4FC5-9053-678AED37EA8D")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFieldMapping
	{
            /// <summary>
            /// Takes an array of tables and a workspace, both passed as COM interface pointers.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void Initialize([In, MarshalAs(UnmanagedType.Interface)] esriSystem.IArray DETables, [In, MarshalAs(UnmanagedType.Interface)] esriGeodatabase.IWorkspace Workspace);
            /// <summary>
            /// Removes every field map held by the mapping.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void RemoveAll();
            /// <summary>
            /// Returns the IGPFieldMap at Index, which links this collection to the field map
            /// interface above.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            IGPFieldMap GetFieldMap([In] int Index);
            /// <summary>
            /// Puts FieldMap at an existing Index; AddFieldMap is the call that appends instead.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void ReplaceFieldMap([In] int Index, [In, MarshalAs(UnmanagedType.Interface)] IGPFieldMap FieldMap);
            /// <summary>
            /// Appends a field map to the collection.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void AddFieldMap([In, MarshalAs(UnmanagedType.Interface)] IGPFieldMap FieldMap);
            /// <summary>
            /// Searches by field name and returns an int in the same integer type used by
            /// GetFieldMap, ReplaceFieldMap and RemoveFieldMap.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            int FindFieldMap([In, MarshalAs(UnmanagedType.BStr)] string fieldName);
            /// <summary>
            /// Removes the field map at Index.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void RemoveFieldMap([In] int Index);
	}
	#endregion

	#region IGPFileDomain
	/// <summary>
	/// Limits the list of values to files of a specific set of types.
	/// </summary>
	[ComImport]
	[Guid("137CBD70-2B0B-4549-AA65-B0490D774EA0")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFileDomain
	{
            /// <summary>
            /// Adds a file type given as a string, marshaled as a BSTR.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void AddType([In, MarshalAs(UnmanagedType.BStr)] string Type);
            /// <summary>
            /// Removes a type by the same string form that AddType accepts.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void DeleteType([In, MarshalAs(UnmanagedType.BStr)] string Type);
            /// <summary>
            /// Returns an IArray built from the given value; its contents are produced natively.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            esriSystem.IArray MakeList([In, MarshalAs(UnmanagedType.Interface)] esriGeodatabase.IGPValue pValue);
	}
	#endregion

	#region IGPFileSupport
	/// <summary>
	/// Possible support either saving or opening a file.
	/// </summary>
	[ComImport]
	[Guid("59742448-EB0E-4830-9742-D4FD721D1971")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFileSupport
	{
		/// <summary>
		/// A read-only count, since only a getter is declared.
		/// </summary>
		[DispId(1610678272)]
		int FileTypeCount
		{
			// The getter is a vtable slot of its own, so it stays in this position.
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// IndexerName exposes this indexer as FileTypeExtension to other languages, while C#
		/// callers index the interface directly, for example support[i].
		/// </summary>
		[DispId(1610678273)]
		[IndexerName("FileTypeExtension")]
		string this[[In] int Index]
		{
			// The extension comes back as a BSTR converted to a managed string.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

            /// <summary>
            /// Declared as a plain method marked SpecialName because C# cannot declare named
            /// indexed properties. Callers invoke get_FileTypeDescription(i) with the same int
            /// Index as the indexer.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [SpecialName]
            [return: MarshalAs(UnmanagedType.BStr)]
            string get_FileTypeDescription([In] int Index);
            /// <summary>
            /// Same pattern as get_FileTypeDescription, returning an image path string for an
            /// Index.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [SpecialName]
            [return: MarshalAs(UnmanagedType.BStr)]
            string get_FileTypeImagePath([In] int Index);
	}
	#endregion

	#region IGPFunction
	/// <summary>
	/// Defines the basic runtime validation and behaviors of a user geoprocessing function.
	/// </summary>
	[ComImport]
	[Guid("371DD95A-3B31-4BCB-8429-51C0B7D404EE")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFunction
	{
            /// <summary>
            /// The return value crosses COM as a boolean and arrives as a managed bool.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            bool IsLicensed();
            /// <summary>
            /// The result is marshaled as a VARIANT, so the managed object's runtime type depends
            /// on what the native side puts in it.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            object GetRenderer([In, MarshalAs(UnmanagedType.Interface)] IGPParameter pParam);
            /// <summary>
            /// Receives the parameter values, an updateValues flag and the environment manager, and
            /// returns the messages produced as a separate object.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            esriGeodatabase.IGPMessages Validate([In, MarshalAs(UnmanagedType.Interface)] esriSystem.IArray paramvalues, [In] bool updateValues, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager envMgr);
            /// <summary>
            /// Returns nothing. Apart from exceptions, the call can report back only through the
            /// objects passed in: the cancel tracker, the environment manager and the message
            /// object.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void Execute([In, MarshalAs(UnmanagedType.Interface)] esriSystem.IArray paramvalues, [In, MarshalAs(UnmanagedType.Interface)] esriSystem.ITrackCancel trackcancel, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager envMgr, [In, MarshalAs(UnmanagedType.Interface)] esriGeodatabase.IGPMessages message);
	}
	#endregion

	#region IGPFunctionFactory
	/// <summary>
	/// Defines a factory that produces user geoprocessing functions.
	/// </summary>
	[ComImport]
	[Guid("669E0215-B827-4130-9014-DF1A53C68805")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFunctionFactory
	{
            /// <summary>
            /// Looks up a function by a string name and returns it as an IGPFunction.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            IGPFunction GetFunction([In, MarshalAs(UnmanagedType.BStr)] string Name);
            /// <summary>
            /// Takes the same string as GetFunction but returns a name object instead of the
            /// function itself.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            esriGeodatabase.IGPName GetFunctionName([In, MarshalAs(UnmanagedType.BStr)] string Name);
            /// <summary>
            /// Returns an enumerator of names rather than an array.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            esriGeodatabase.IEnumGPName GetFunctionNames();
            /// <summary>
            /// Returns an IEnumGPEnvironment enumerator.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            IEnumGPEnvironment GetFunctionEnvironments();
	}
	#endregion

	#region IGPFunctionFactory2
	/// <summary>
	/// Defines a factory that produces user geoprocessing functions.
	/// </summary>
	[ComImport]
	[Guid("4276D696-3298-4BB2-8C2D-8E54BE477644")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFunctionFactory2
	{
            /// <summary>
            /// Takes no arguments and returns nothing. What it releases is up to the native object.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void ReleaseInternals();
	}
	#endregion

	#region IGPFunctionTool
	/// <summary>
	/// An interface on a tool wrapper for a user geoprocessing function.
	/// </summary>
	[ComImport]
	[Guid("A2596611-BD07-49A3-8E62-1DB89C8A30AF")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPFunctionTool
	{
		/// <summary>
		/// Holds the IGPFunction that this tool wraps.
		/// </summary>
		[DispId(1610678272)]
		IGPFunction Function
		{
			// The getter slot comes before the setter slot, matching the declaration order.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			// The setter passes the function in as a COM interface pointer.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}
	}
	#endregion

	#region IGPLayerDescription
	/// <summary>
	/// Information about a layer.
	/// </summary>
	[ComImport]
	[Guid("36C58BCC-44B2-443F-80DB-A6BE31F31E41")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPLayerDescription
	{
            /// <summary>
            /// Returns a raw IUnknown, which callers cast to whatever interface they need. It has
            /// the same type that MakeLayer accepts as pRenderer.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            object GetRenderer();
	}
	#endregion

	#region IGPLayerSupport
	/// <summary>
	/// Methods for dealing with layers.
	/// </summary>
	[ComImport]
	[Guid("9029AAC3-EBD3-4FA9-A9F8-8153775C870C")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPLayerSupport
	{
            /// <summary>
            /// Turns a map layer into an IGPLayer. MakeLayer goes in the opposite direction.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            esriDataSourcesFile.IGPLayer MakeGPLayer([In, MarshalAs(UnmanagedType.Interface)] esriCarto.ILayer pLayer);
            /// <summary>
            /// Builds a layer from a value, a name and a renderer passed as an untyped IUnknown
            /// object.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            esriCarto.ILayer MakeLayer([In, MarshalAs(UnmanagedType.Interface)] esriGeodatabase.IGPValue pValue, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.IUnknown)] object pRenderer);
	}
	#endregion

	#region IGPLine
	/// <summary>
	/// This is a line to use as a value.
	/// </summary>
	[ComImport]
	[Guid("16880BE0-EC1E-46BD-9F87-82D1FCBD6009")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPLine
	{
            /// <summary>
            /// Returns the IGPPoint at Index. GetCoords reads the same position as two doubles.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            IGPPoint GetPoint([In] int Index);
            /// <summary>
            /// Appends a point object; AddCoords appends from raw coordinates.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void AddPoint([In, MarshalAs(UnmanagedType.Interface)] IGPPoint point);
            /// <summary>
            /// Returns X and Y through out doubles without creating a point object.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void GetCoords([In] int Index, out double X, out double Y);
            /// <summary>
            /// Appends a position from two doubles.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void AddCoords([In] double X, [In] double Y);
	}
	#endregion

	#region IGPLinearUnit
	/// <summary>
	/// An interface for dealing with linear distances.
	/// </summary>
	[ComImport]
	[Guid("0EE02101-1597-473C-B77D-1EDFD547ACE5")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPLinearUnit
	{
            /// <summary>
            /// Returns the distance as a double expressed in the requested esriUnits.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            double ConvertValue([In] esriSystem.esriUnits Units);
	}
	#endregion

	#region IGPLinearUnit2
	/// <summary>
	/// An interface for dealing with linear distances.
	/// </summary>
	[ComImport]
	[Guid("ACAF2C1B-97CB-45F5-99B1-3F0B0A7216E2")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPLinearUnit2
	{
            /// <summary>
            /// Sets the units taken as the default, given as esriUnits.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetDefaultUnits([In] esriSystem.esriUnits Units);
	}
	#endregion

	#region IGPMDomain
	/// <summary>
	/// The domain of M values for a dataset or input.
	/// </summary>
	[ComImport]
	[Guid("3BD599E0-7AA7-411D-BA16-270709460F93")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPMDomain
	{
            /// <summary>
            /// The false origin and the units are set together as one pair of doubles.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetMFalseOriginAndUnits([In] double falseM, [In] double mUnits);
            /// <summary>
            /// Reads back, through out doubles, the pair that SetMFalseOriginAndUnits writes.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void GetMFalseOriginAndUnits(out double falseM, out double mUnits);
            /// <summary>
            /// Returns the minimum and maximum M values through out parameters.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void GetMDomain(out double outMMin, out double outMMax);
            /// <summary>
            /// Takes the minimum first and the maximum second, the same order GetMDomain uses.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetMDomain([In] double inMMin, [In] double inMMax);
            /// <summary>
            /// Sets the domain from a spatial reference rather than from explicit bounds.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void SetMDomainFromSpatialReference([In, MarshalAs(UnmanagedType.Interface)] esriGeometry.ISpatialReference pSpRef);
            /// <summary>
            /// Returns an ISpatialReference.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            esriGeometry.ISpatialReference GetSpatialReference();
	}
	#endregion

	#region IGPModelTool
	/// <summary>
	/// An interface on a tool that wraps a user model.
	/// </summary>
	[ComImport]
	[Guid("EDD3B6B7-BA3C-473A-891C-D4F793EA4756")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPModelTool
	{
		/// <summary>
		/// Holds the model that this tool wraps.
		/// </summary>
		[DispId(1610678272)]
		IMdModel Model
		{
			// Getter slot for Model.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			// The setter passes the model in as a COM interface pointer.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		/// <summary>
		/// A second read-write property; its accessors take the next slots after Model.
		/// </summary>
		[DispId(1610678274)]
		IMdDiagramProperties DiagramProperties
		{
			// Getter slot for DiagramProperties.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			// Setter slot for DiagramProperties.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

            /// <summary>
            /// Parameters are identified by string name; FindParameter and RemoveParameter take the
            /// same kind of name.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void AddParameter([In, MarshalAs(UnmanagedType.BStr)] string Name);
            /// <summary>
            /// Removes the parameter with the given name.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void RemoveParameter([In, MarshalAs(UnmanagedType.BStr)] string Name);
            /// <summary>
            /// Returns the IGPParameter that has the given name.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            IGPParameter FindParameter([In, MarshalAs(UnmanagedType.BStr)] string Name);
            /// <summary>
            /// Takes no arguments. ClearParameters is the corresponding call that empties the
            /// parameters.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void GenerateDefaultParameters();
            /// <summary>
            /// Takes an old name and a new name as two BSTR strings.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void RenameElement([In, MarshalAs(UnmanagedType.BStr)] string oldName, [In, MarshalAs(UnmanagedType.BStr)] string newName);
            /// <summary>
            /// Clears the tool's parameters.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void ClearParameters();
            /// <summary>
            /// Takes no arguments and returns nothing.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            void DeleteIntermediateData();
            /// <summary>
            /// Returns an enumerator over IMdVariable items.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            IEnumMdVariable GetIntermediateVariables();
	}
	#endregion
	#endregion
}
