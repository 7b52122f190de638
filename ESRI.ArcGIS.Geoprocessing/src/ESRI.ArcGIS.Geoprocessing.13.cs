namespace ESRI.ArcGIS.Geoprocessing
{
	using System;
	using System.Runtime.InteropServices;

	#region GPValue Expression Interface
	/// <summary>
	/// Usually created by the item dialog box, this is the value object used when
	/// specifying variables as data values.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	[Guid("1AC0728D-8DA6-4592-BCF9-7C3027F51F38")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	public interface IGPValueExpression
	{
		/// <summary>
		/// Resolves the variable reference and returns the values.
		/// </summary>
		ESRI.ArcGIS.Geodatabase.IGPValue ResolveValue(ESRI.ArcGIS.Geoprocessing.IGPVariableManager pVariableManager);

		/// <summary>
		/// Gets the variable names.
		/// </summary>
		ESRI.ArcGIS.esriSystem.IStringArray GetVariableNames();

		/// <summary>
		/// Gets the value as text.
		/// </summary>
		string GetAsText(ESRI.ArcGIS.Geoprocessing.IGPVariableManager pVariableManager);
	}
	#endregion

	#region GPValue Table Interface
	/// <summary>
	/// GPValueTable Interface
	/// </summary>
	[ComImport]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	[Guid("270E32AD-B10D-4DE0-8664-688062BA1846")]
	public interface IGPValueTable
	{
		/// <summary>
		/// AddDataType
		/// </summary>
		void AddDataType(ESRI.ArcGIS.Geodatabase.IGPDataType pDataType);

		/// <summary>
		/// RemoveDataType
		/// </summary>
		void RemoveDataType(System.Int32 Index);

		/// <summary>
		/// GetValue
		/// </summary>
		ESRI.ArcGIS.Geodatabase.IGPValue GetValue(System.Int32 row, System.Int32 col);

		/// <summary>
		/// SetValue
		/// </summary>
		void SetValue(System.Int32 row, System.Int32 col, ESRI.ArcGIS.Geodatabase.IGPValue ppValue);

		/// <summary>
		/// AddRecord
		/// </summary>
		void AddRecord(ESRI.ArcGIS.esriSystem.IArray pValues);

		/// <summary>
		/// InsertRecord
		/// </summary>
		void InsertRecord(System.Int32 Index, ESRI.ArcGIS.esriSystem.IArray pValues);

		/// <summary>
		/// ReplaceRecord
		/// </summary>
		void ReplaceRecord(System.Int32 Index, ESRI.ArcGIS.esriSystem.IArray pValues);

		/// <summary> 
		/// RemoveRecord
		/// </summary>
		void RemoveRecord(System.Int32 Index);

		/// <summary>
		/// GetRecord
		/// </summary>
		ESRI.ArcGIS.esriSystem.IArray GetRecord(System.Int32 Index);

		/// <summary>
		/// RemoveValue
		/// </summary>
		void RemoveValue(ESRI.ArcGIS.Geodatabase.IGPValue pValue);
	}
	#endregion

	#region GPValue Table Type Interface
	/// <summary>
	/// GPValueTableType Interface
	/// </summary> 
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[Guid("2FA954BA-3399-4C5F-9202-9EE91C54B764")]
	public interface IGPValueTableType
	{
		/// <summary>
		/// Width
		/// </summary>
		System.Int32 get_Width(System.Int32 Index);

		/// <summary>
		/// DisplayName
		/// </summary>
		string get_DisplayName(System.Int32 Index);

		/// <summary>
		/// AddDataType
		/// </summary>
		void AddDataType(ESRI.ArcGIS.Geodatabase.IGPDataType pDataType, string DisplayName, System.Int32 Width, ESRI.ArcGIS.esriSystem.UID CLSID);

		/// <summary>
		/// RemoveDataType
		/// </summary>
		void RemoveDataType(System.Int32 Index);

		/// <summary>
		/// ControlCLSID
		/// </summary> 
		ESRI.ArcGIS.esriSystem.UID get_ControlCLSID(System.Int32 Index);
	}
	#endregion

	#region GPValues Interface
	/// <summary>
	/// Used for messages and return values.
	/// </summary>
	[ComImport]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[Guid("8705C67F-8519-49C4-ABE3-A4783D45D947")]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPValues
	{
		/// <summary>
		/// Adds the specified value.
		/// </summary>
		void Add(ESRI.ArcGIS.Geodatabase.IGPValue pGPValue);

		/// <summary>
		/// Inserts the specified value at the specified index.
		/// </summary>
		void Insert(System.Int32 Index, ESRI.ArcGIS.Geodatabase.IGPValue pGPValue);

		/// <summary>
		/// Removes the value at the specified index.
		/// </summary>
		void Remove(System.Int32 Index);

		/// <summary>
		/// Removes all.
		/// </summary>
		void RemoveAll();
	}
	#endregion

	#region GPVariable Manager Interface
	/// <summary>
	/// GPVariable Manager
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[Guid("FA365292-DB48-438A-860C-3CC58BF5B43A")]
	public interface IGPVariableManager
	{
		/// <summary>
		/// Adds the specified variable.
		/// </summary>
		void Add(ESRI.ArcGIS.Geodatabase.IGPVariable pVariable);

		/// <summary>
		/// Removes the specified name.
		/// </summary>
		void Remove([In, MarshalAs(UnmanagedType.BStr)]string Name);

		/// <summary>
		/// Removes all.
		/// </summary>
		void RemoveAll();

		/// <summary>
		/// Finds the specified name.
		/// </summary>
		ESRI.ArcGIS.Geodatabase.IGPVariable Find([In, MarshalAs(UnmanagedType.BStr)]string Name);
	}
	#endregion

	#region GP Workspace Domain Interface
	/// <summary>
	/// GPWorkspaceDomain Interface
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[Guid("7FEEBBDF-AF2E-4FE1-B28A-DB6BF5B9C869")]
	public interface IGPWorkspaceDomain
	{
		/// <summary>
		/// AddType
		/// </summary>
		void AddType(ESRI.ArcGIS.Geodatabase.esriWorkspaceType Type);

		/// <summary>
		/// DeleteType
		/// </summary>
		void DeleteType(ESRI.ArcGIS.Geodatabase.esriWorkspaceType Type);

		/// <summary>
		/// MakeList
		/// </summary>
		ESRI.ArcGIS.esriSystem.IArray MakeList(ESRI.ArcGIS.Geodatabase.IGPValue pValue);
	}
	#endregion

	#region GPValue XY Domain Interface
	/// <summary>
	/// GPXYDomain Interface
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[Guid("DA17857C-B50A-47EF-BD28-0FD2B88BA7C8")]
	public interface IGPXYDomain
	{
		/// <summary>
		/// SetDomain
		/// </summary>
		void SetDomain(System.Double XMin, System.Double XMax, System.Double YMin, System.Double YMax);

		/// <summary>
		/// GetDomain
		/// </summary>
		void GetDomain(out System.Double XMin,
			out System.Double XMax, out System.Double YMin, out System.Double YMax);

		/// <summary>
		/// SetFalseOriginAndUnits
		/// </summary>
		void SetFalseOriginAndUnits(System.Double falseX, System.Double falseY, System.Double xyUnits);

		/// <summary>
		/// GetFalseOriginAndUnits
		/// </summary>
		void GetFalseOriginAndUnits(out System.Double falseX, out System.Double falseY, out System.Double xyUnits);

		/// <summary>
		/// SetDomainFromSpatialReference
		/// </summary>
		void SetDomainFromSpatialReference(ESRI.ArcGIS.Geometry.ISpatialReference pSpRef);

		/// <summary>
		/// SetDomainFromExtent
		/// </summary>
		void SetDomainFromExtent(ESRI.ArcGIS.Geometry.IEnvelope pExtent);

		/// <summary>
		/// GetExtent returns the extent of the XY domain.
		/// </summary>
        /// <returns>The extent.</returns>
		ESRI.ArcGIS.Geometry.IEnvelope GetExtent();
		/// <summary>
		/// GetSpatialReference returns the spatial reference of the XY domain.
		/// </summary>
        /// <returns>The spatial reference.</returns>
		ESRI.ArcGIS.Geometry.ISpatialReference GetSpatialReference();
	}
	#endregion

	#region GPValue Z Domain Interface
	/// <summary>
	/// GPZDomain Interface
	/// </summary>
	[ComImport]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[Guid("61F57F76-AB2E-4EFC-9D2D-BEB6D13E1C54")]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPZDomain 
	{
		/// <summary>
		/// SetZFalseOriginAndUnits
		/// </summary>
		void SetZFalseOriginAndUnits(System.Double falseZ, System.Double zUnits);

		/// <summary>
		/// GetZFalseOriginAndUnits
		/// </summary>
		void GetZFalseOriginAndUnits(out System.Double falseZ, out System.Double zUnits);

		/// <summary>
		/// GetZDomain
		/// </summary>
		void GetZDomain(out System.Double outZMin, out System.Double outZMax);

		/// <summary>
		/// SetZDomain
		/// </summary>
		void SetZDomain(System.Double inZMin, System.Double inZMax);

		/// <summary>
		/// SetZDomainFromSpatialReference
		/// </summary>
		void SetZDomainFromSpatialReference(ESRI.ArcGIS.Geometry.ISpatialReference pSpRef);

		/// <summary>
		/// GetSpatialReference
		/// </summary>
		ESRI.ArcGIS.Geometry.ISpatialReference GetSpatialReference();
	}
	#endregion
}
