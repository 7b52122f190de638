/*
 * Declares a managed view of a native COM dual interface, so .NET code can call one object through
 * its vtable or, late-bound, through IDispatch. The interface holds no state. The interop runtime
 * turns each call into a native call from these declarations, marshaling strings as BSTRs, loosely
 * typed arguments as VARIANTs and returned objects as IDispatch wrappers. Because the interface is
 * imported and dual, declaration order fixes the vtable slots, so member order here must match the
 * native type exactly. Many members take optional VARIANT arguments, and C# callers must still
 * pass a variable by reference for each one.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
	using System;
	using System.Runtime.InteropServices;

	// Dual interface IGpDispatch
	[ComImport]
	[Guid("CCBC8B04-F507-423D-A9B8-20971E86EA86")]
	[TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FOleAutomation)]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IGpDispatch
	{
		/// <summary>
		/// Explicit dispatch ids matter only to late-bound IDispatch calls. Early-bound calls use
		/// the vtable slot given by position, so changing an id does not move a slot.
		/// </summary>
		[DispId(1)]
		int MessageCount { get; }


		/// <summary>
		/// The returned BSTR is copied into a managed string and freed by the marshaler, so the
		/// caller owns only the managed copy.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMessage([In] int Index);


		int GetSeverity([In] int Index);


		int GetReturnCode([In] int Index);


		/// <summary>
		/// MarshalAs Struct on an object passes a VARIANT. With ref plus In, the variant is handed
		/// over by pointer, but changes made by the callee are not copied back into the caller's
		/// variable.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMessages([In][Optional][MarshalAs(UnmanagedType.Struct)]  ref object severity);


		[DispId(6)]
		int MaxSeverity { get; }


		void AddMessage([In][MarshalAs(UnmanagedType.BStr)] string message);


		void AddError([In][MarshalAs(UnmanagedType.BStr)] string message);


		void AddWarning([In][MarshalAs(UnmanagedType.BStr)] string message);


		void AddReturnMessage([In] int Index);


		[return: MarshalAs(UnmanagedType.BStr)]
		string SetProduct([In][MarshalAs(UnmanagedType.BStr)] string code);


		[return: MarshalAs(UnmanagedType.BStr)]
		string CheckProduct([In][MarshalAs(UnmanagedType.BStr)] string code);


		[return: MarshalAs(UnmanagedType.BStr)]
		string ProductInfo();


		[return: MarshalAs(UnmanagedType.BStr)]
		string CheckOutExtension([In][MarshalAs(UnmanagedType.BStr)] string extension);


		[return: MarshalAs(UnmanagedType.BStr)]
		string CheckInExtension([In][MarshalAs(UnmanagedType.BStr)] string extension);


		[return: MarshalAs(UnmanagedType.BStr)]
		string CheckExtension([In][MarshalAs(UnmanagedType.BStr)] string extension);


		[DispId(100)]
		int ParameterCount { get; }


		[return: MarshalAs(UnmanagedType.BStr)]
		string GetParameterAsText([In] int Index);


		void SetParameterAsText([In] int Index, [In][MarshalAs(UnmanagedType.BStr)] string argument);


		/// <summary>
		/// Both indexes are plain ints passed straight through. Any range check happens inside the
		/// native object, not on the managed side.
		/// </summary>
		void CopyParameter([In] int from, [In] int to);


		/// <summary>
		/// An IDispatch return arrives as an object backed by a runtime callable wrapper. Its
		/// members are reached by casting to a known imported interface or through late binding.
		/// </summary>
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListTools([Optional][In][MarshalAs(UnmanagedType.Struct)] ref object pWildcard);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListEnvironments([Optional][In][MarshalAs(UnmanagedType.Struct)] ref object pWildcard);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListToolboxes([Optional][In][MarshalAs(UnmanagedType.Struct)] ref object pWildcard);


		/// <summary>
		/// The getter returns a BSTR and the setter takes one, so both directions marshal as
		/// strings. The getter and setter occupy separate vtable slots, in that order.
		/// </summary>
		[DispId(113)]
		string Toolbox
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}


		void AddToolbox([In][MarshalAs(UnmanagedType.BStr)] string Toolbox);


		void RemoveToolbox([In][MarshalAs(UnmanagedType.BStr)] string Toolbox);


		[return: MarshalAs(UnmanagedType.BStr)]
		string GetSystemEnvironment([In][MarshalAs(UnmanagedType.BStr)] string envName);


		[return: MarshalAs(UnmanagedType.BStr)]
		string Command([In][MarshalAs(UnmanagedType.BStr)] string CommandLine);


		[return: MarshalAs(UnmanagedType.BStr)]
		string Usage([In][MarshalAs(UnmanagedType.BStr)] string method);


		/// <summary>
		/// A bool without MarshalAs defaults to VARIANT_BOOL in COM interop, so true and false
		/// become -1 and 0 on the native side. DataType is optional, but from C# it still needs a
		/// ref variable.
		/// </summary>
		bool Exists([In][MarshalAs(UnmanagedType.Struct)] ref object pInputValue, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object DataType);


		void RefreshCatalog([In][MarshalAs(UnmanagedType.Struct)] ref object pInputValue);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListFeatureClasses([Optional][In][MarshalAs(UnmanagedType.Struct)] ref object wildCard, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object FeatureType, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object dataset);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListDatasets([Optional][In][MarshalAs(UnmanagedType.Struct)] ref object wildCard, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object FeatureType);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListTables([Optional][In][MarshalAs(UnmanagedType.Struct)] ref object wildCard, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object tableType);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListRasters([Optional][In][MarshalAs(UnmanagedType.Struct)] ref object wildCard, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object rasterType);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListWorkspaces([Optional][In][MarshalAs(UnmanagedType.Struct)] ref object wildCard, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object workspaceType);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListFields([In][MarshalAs(UnmanagedType.Struct)] ref object pInputValue, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object wildCard, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object FieldType);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object ListIndexes([In][MarshalAs(UnmanagedType.Struct)] ref object pInputValue, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object wildCard);


		/// <summary>
		/// Only the first VARIANT is required and the other four are optional, giving this method
		/// the same parameter list as UpdateCursor below.
		/// </summary>
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object SearchCursor([In][MarshalAs(UnmanagedType.Struct)] ref object pInputValue, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object WhereClause, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object SpRef, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Fields, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object sortFields);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object UpdateCursor([In][MarshalAs(UnmanagedType.Struct)] ref object pInputValue, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object WhereClause, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object SpRef, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Fields, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object sortFields);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object InsertCursor([In][MarshalAs(UnmanagedType.Struct)] ref object pInputValue, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object SpRef);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object Describe([In][MarshalAs(UnmanagedType.Struct)] ref object pInputValue, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object DataType);


		[return: MarshalAs(UnmanagedType.IDispatch)]
		object CreateObject([In][MarshalAs(UnmanagedType.Struct)] ref object pObjectName, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object pExtraArg);


		/// <summary>
		/// Seed is a plain int and the distribution type a BSTR. The result is again an IDispatch
		/// wrapper rather than a typed interface.
		/// </summary>
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object CreateRandomValueGenerator([In] int Seed, [In][MarshalAs(UnmanagedType.BStr)] string distributionType);


		/// <summary>
		/// This bool also marshals as VARIANT_BOOL, and its get and set accessors each take their
		/// own vtable slot.
		/// </summary>
		[DispId(202)]
		bool OverwriteOutput { get; [param: In] set; }


		[DispId(203)]
		bool LogHistory { get; [param: In] set; }


		[return: MarshalAs(UnmanagedType.BStr)]
		string ValidateFieldName([In][MarshalAs(UnmanagedType.BStr)] string inputFieldName, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Workspace);


		[return: MarshalAs(UnmanagedType.BStr)]
		string ValidateTableName([In][MarshalAs(UnmanagedType.BStr)] string inputTableName, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Workspace);


		[return: MarshalAs(UnmanagedType.BStr)]
		string QualifyFieldName([In][MarshalAs(UnmanagedType.BStr)] string inputFieldName, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Workspace);


		[return: MarshalAs(UnmanagedType.BStr)]
		string QualifyTableName([In][MarshalAs(UnmanagedType.BStr)] string inputTableName, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Workspace);


		[return: MarshalAs(UnmanagedType.BStr)]
		string ParseFieldName([In][MarshalAs(UnmanagedType.BStr)] string inputFieldName, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Workspace);


		[return: MarshalAs(UnmanagedType.BStr)]
		string ParseTableName([In][MarshalAs(UnmanagedType.BStr)] string inputTableName, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Workspace);


		/// <summary>
		/// Every argument is optional, yet each must still be supplied as a ref object variable
		/// when called from C#.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		string CreateScratchName([Optional][In][MarshalAs(UnmanagedType.Struct)] ref object prefix, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object suffix, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object DataType, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Workspace);


		[return: MarshalAs(UnmanagedType.BStr)]
		string CreateUniqueName([In][MarshalAs(UnmanagedType.BStr)] string inputTableName, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object Workspace);


		void SaveSettings([In][MarshalAs(UnmanagedType.BStr)] string FileName);


		void LoadSettings([In][MarshalAs(UnmanagedType.BStr)] string FileName);


		[return: MarshalAs(UnmanagedType.BStr)]
		string TestSchemaLock([In][MarshalAs(UnmanagedType.BStr)] string FileName);


		void ClearEnvironment([In][MarshalAs(UnmanagedType.BStr)] string env);


		/// <summary>
		/// This is the last vtable slot. Inserting or reordering members anywhere above it shifts
		/// every following slot and breaks the match with the native layout.
		/// </summary>
		void ResetEnvironments();


	}
}
