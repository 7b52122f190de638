/*
 * Declares managed views of existing COM geoprocessing interfaces so .NET code can call or
 * implement tools, tool extensions and the factories that create them. Each interface is bound by
 * its Guid and called through its IUnknown slot table, so members match native methods by
 * declaration order, not by name. A factory's Create returns a tool extension for a destination
 * toolbox, and PostCreateTool and Edit take an extension as input. Tools and extensions both offer
 * Validate, which returns messages, and Execute, which writes into a message object the caller
 * passes in.
 */
#pragma warning disable 1591

namespace ESRI.ArcGIS.Geoprocessing
{

	using System.Runtime.InteropServices;
	using System;
	using ESRI.ArcGIS.esriSystem;
	using ESRI.ArcGIS.Geodatabase;


	/// <summary>
	/// Binds to the existing COM interface with this Guid. Because it derives from IUnknown,
	/// members are called by position, so adding, removing or reordering any member here shifts
	/// every later slot and calls the wrong native method.
	/// </summary>
	[ComImport]
	[Guid("AD1CB977-D8B6-4D54-8C85-86D6E533649B")]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	public interface IGPToolExtension
	{
		/// <summary>
		/// DispIds rise by one per accessor or method from 1610678272. The get/set pair of
		/// CustomToolHelper therefore takes 1610678273 and 1610678274, and DialogCLSID starts at
		/// 1610678275.
		/// </summary>
		[DispId(1610678272)]
		IGPToolExtensionFactory ToolExtensionFactory
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1610678273)]
		IGPCustomToolHelper CustomToolHelper
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			// The setter takes its own slot right after the getter, so dropping it would shift
			// DialogCLSID and every member after it.
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		[DispId(1610678275)]
		UID DialogCLSID
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
	
		[DispId(1610678276)]
		IArray ParameterInfo
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		bool IsValid();

		bool IsLicensedForProduct();

		bool IsLicensed();

		bool CanEditSource();

		/// <summary>
		/// Returns the raw IUnknown as object. The caller casts it to the interface it needs, and
		/// that cast performs a QueryInterface that throws InvalidCastException if the interface is
		/// not supported.
		/// </summary>
		[return:MarshalAs (UnmanagedType.IUnknown)] 
		object GetRenderer([In, MarshalAs(UnmanagedType.Interface)] IGPParameter pParam);

        /// <summary>
        /// Takes the parameter values as an IArray, a plain updateValues flag and the environment
        /// manager, and hands the resulting messages back as the return value.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        IGPMessages Validate([In, MarshalAs(UnmanagedType.Interface)] IArray paramvalues, [In] bool updateValues, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr);

        /// <summary>
        /// Unlike Validate, results go into the caller-supplied Messages object rather than being
        /// returned, and an ITrackCancel is passed alongside the values.
        /// </summary>
        void Execute([In, MarshalAs(UnmanagedType.Interface)] IArray paramvalues, [In, MarshalAs(UnmanagedType.Interface)] ITrackCancel trackcancel, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] IGPMessages Messages);

		/// <summary>
		/// The action travels as the Geodatabase esriMetadataSyncAction enum, while interval is a
		/// plain int.
		/// </summary>
		void SynchronizeMetadata([In, ComAliasName("ESRI.ArcGIS.Geodatabase.esriMetadataSyncAction")]
            ESRI.ArcGIS.Geodatabase.esriMetadataSyncAction action, [In] int interval, [In, MarshalAs(UnmanagedType.Interface)] IPropertySet metadata);
	}
	


	/// <summary>
	/// Geoprocessing task. 
	/// </summary>
	[ComImport]
	[InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
	[TypeLibType(TypeLibTypeFlags.FOleAutomation)]
	[Guid("252C58FD-4042-4628-A9D0-DE54C158BA55")]
	public interface IGPTool
	{
		/// <summary>
		/// A property with both get and set takes two DispIds, so Name uses 1610678272 and
		/// 1610678273 and DisplayName starts at 1610678274. The read-only Toolbox and ToolType take
		/// one each, 1610678280 and 1610678281.
		/// </summary>
		[DispId(1610678272)]
		string Name
		{
			[return: MarshalAs(UnmanagedType.BStr)] 
			get;
			[param: MarshalAs(UnmanagedType.BStr), In] set;

		}


		[DispId(1610678274)]
		string DisplayName
		{
			[return: MarshalAs(UnmanagedType.BStr)] 
			get;
			[param: MarshalAs(UnmanagedType.BStr), In] set;
	
		}


		[DispId(1610678276)]
		string Description
		{
			[return: MarshalAs(UnmanagedType.BStr)] 
			get;
			[param: MarshalAs(UnmanagedType.BStr), In] set;
		}


		[DispId(1610678278)]
		string ToolCategory
		{
			[return: MarshalAs(UnmanagedType.BStr)] 
			get;
			[param: MarshalAs(UnmanagedType.BStr), In] set;
		}

		[DispId(1610678280)]
		IGPToolbox Toolbox
		{
			[return: MarshalAs(UnmanagedType.Interface)] 
			get;
		}

		[DispId(1610678281)]
		esriGPToolType ToolType
		{
			get;
		}

		/// <summary>
		/// Methods without a DispId still fill the next slots in order. IsValid,
		/// IsLicensedForProduct and IsLicensed sit at 1610678282 to 1610678284, which is why
		/// IsDeleted is 1610678285.
		/// </summary>
		bool IsValid();

		bool IsLicensedForProduct();

		bool IsLicensed();

		[DispId(1610678285)]
		bool IsDeleted
		{
			get;
		}

		bool CanAlter();

        bool CanEditSource();

		[DispId(1610678288)]
		IArray ParameterInfo
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

        [DispId(1610678289)]
        ESRI.ArcGIS.esriSystem. UID DialogCLSID
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		void Store();

        [return: MarshalAs(UnmanagedType.Interface)]
        IGPMessages Validate([In, MarshalAs(UnmanagedType.Interface)] IArray paramvalues, [In] bool updateValues, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr);

        void Execute([In, MarshalAs(UnmanagedType.Interface)] IArray paramvalues, [In, MarshalAs(UnmanagedType.Interface)] ITrackCancel trackcancel, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager pEnvMgr, [In, MarshalAs(UnmanagedType.Interface)] IGPMessages Messages);

		/// <summary>
		/// hParent is an OLE_HANDLE carried as an int, so on the managed side it is only a 32-bit
		/// integer with no handle type checking. The bool comes back as the call's return value.
		/// </summary>
		bool EditProperties([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent, [In, MarshalAs(UnmanagedType.Interface)] IGPEnvironmentManager GPEnvMgr);

		[return:MarshalAs (UnmanagedType.IUnknown)] 
		object GetRenderer([In, MarshalAs(UnmanagedType.Interface)] IGPParameter pParam);

		[DispId(1610678295)]
		string PathName
		{
			[return:MarshalAs (UnmanagedType.BStr)] get;
		}
		/// <summary>
		/// RelativePaths and HelpFile each take two DispIds, 1610678296/297 and 1610678298/299,
		/// which leaves HelpContext at 1610678300.
		/// </summary>
		[DispId(1610678296)]
		bool RelativePaths
		{
			get;
			[param:In] set;

		}
		[DispId(1610678298)]
		string HelpFile
		{  
			[return:MarshalAs (UnmanagedType.BStr)] get;
			[param:MarshalAs (UnmanagedType.BStr), In] set;
		}


		[DispId(1610678300)]
		int HelpContext
		{
			get;
			[param:In] set;
		}
	}

    #region "IGPToolExtensionFactory"
    
    /// <summary>
    /// Describes a factory for tool extensions. Its get-only icon properties return OLE_HANDLE
    /// values as ints, in normal, invalid and unlicensed variants at small and large size.
    /// </summary>
    [ComImport]
    [Guid("F0A6E875-EC4E-4B83-8599-77B04766D717")]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IGPToolExtensionFactory
    {
    #region Properties
    /// <summary>
    /// Getter that returns the CLSID (UID) of the ToolExtension.
    /// </summary>
        [DispId(1610678272)]
        UID CLSID { [return: MarshalAs(UnmanagedType.Interface)] get; }
    /// <summary>
    /// Getter that returns the name of the Tool Extension
    /// </summary>
        [DispId(1610678273)]
        string ToolExtensionName { [return: MarshalAs(UnmanagedType.BStr)] get; }
        

    #region Icon
        /// <summary>
        /// SmallImage and LargeImage are the normal-state icons. Being get-only, each uses a single
        /// DispId, so the six icons run from 1610678274 to 1610678279.
        /// </summary>
        [DispId(1610678274)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int SmallImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        [DispId(1610678275)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int LargeImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        /// <summary>
        /// Getter that returns the small icon for Invalid status.
        /// </summary>
        [DispId(1610678276)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int SmallInvalidImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        /// <summary>
        /// Getter that returns the large icon for Invalid status.
        /// </summary>
        [DispId(1610678277)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int LargeInvalidImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        /// <summary>
        /// Getter that returns the small icon for Unlicensed status.
        /// </summary>
        [DispId(1610678278)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int SmallUnlicensedImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        /// <summary>
        /// Getter that returns the large icon for Unlicensed status.
        /// </summary>
        [DispId(1610678279)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int LargeUnlicensedImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        #endregion
    #endregion

    #region Methods
        /// <summary>
        /// Returns the new extension for the destination toolbox and, in the same call, fills
        /// defaultName, defaultDisplayName and defaultDescription through out BSTR parameters.
        /// Parent is an OLE_HANDLE passed as an int.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        IGPToolExtension Create([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int Parent, [In, MarshalAs(UnmanagedType.Interface)] IGPToolbox destination, [MarshalAs(UnmanagedType.BStr)] out string defaultName, [MarshalAs(UnmanagedType.BStr)] out string defaultDisplayName, [MarshalAs(UnmanagedType.BStr)] out string defaultDescription);
        /// <summary>
        /// PostCreateTool, CanEdit and Edit follow Create in slot order. PostCreateTool and Edit
        /// each take an IGPToolExtension, such as one returned by Create.
        /// </summary>
        void PostCreateTool([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int Parent, [In, MarshalAs(UnmanagedType.Interface)] IGPToolExtension ToolExtension);
        bool CanEdit();
        void Edit([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int Parent, [In, MarshalAs(UnmanagedType.Interface)] IGPToolExtension ToolExtension);
    #endregion
    }

    #endregion

    #region "IGPToolEdit"

    /// <summary>
    /// Copy's destination is declared as IUnknown, so any COM object can be passed through the
    /// managed object parameter. CanCopy precedes Copy in slot order and the two must stay in that
    /// order.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("338E5B19-9464-4CE4-A35B-F73184C1926F")]
    public interface IGPToolEdit
    {
        bool CanCopy();
        
        [return: MarshalAs(UnmanagedType.Interface)]
        IGPTool Copy(

        [In, MarshalAs(UnmanagedType.IUnknown)]
            object destination);


    }

    #endregion

}

#region "IGPToolExtensionFactoryGen"
namespace ESRI.ArcGIS.Geoprocessing
{

    using System.Runtime.InteropServices;
    using ESRI.ArcGIS.esriSystem;


    /// <summary>
    /// Shares the CLSID, name and icon properties and their DispIds with IGPToolExtensionFactory,
    /// but uses a different Guid and works with IGPToolExtensionGen instead of IGPToolExtension.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FOleAutomation)]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [Guid("50544432-54A5-4317-96EF-A8D51AD09A80")]
    public interface IGPToolExtensionFactoryGen
    {
        #region Properties
    /// <summary>
    /// Getter that returns the CLSID (UID)
    /// </summary>
        [DispId(1610678272)]
        UID CLSID { [return: MarshalAs(UnmanagedType.Interface)] get; }
    /// <summary>
    /// Getter that returns the Name of the extension.
    /// </summary>
        [DispId(1610678273)]
        string ToolExtensionName { [return: MarshalAs(UnmanagedType.BStr)] get; }


        #region icon
        [DispId(1610678274)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int SmallImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        [DispId(1610678275)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int LargeImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        /// <summary>
        /// Getter that returns the small icon for invalid toolbox status
        /// </summary>
        [DispId(1610678276)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int SmallInvalidImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        /// <summary>
        /// Getter that returns the large icon for invalid toolbox status
        /// </summary>
        [DispId(1610678277)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int LargeInvalidImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        /// <summary>
        /// Getter that returns the small icon for unlicensed toolbox status
        /// </summary>
        [DispId(1610678278)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int SmallUnlicensedImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        /// <summary>
        /// Getter that returns the large icon for unlicensed toolbox status
        /// </summary>
        [DispId(1610678279)]
        [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
        int LargeUnlicensedImage { [return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] get; }
        #endregion
        
        #endregion

        #region Methods
        /// <summary>
        /// Here the three default strings are fetched by separate calls, whereas
        /// IGPToolExtensionFactory.Create returns them through out parameters.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDefaultName();
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDefaultDisplayName();
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDefaultDescription();
        /// <summary>
        /// Takes only the parent handle and the destination toolbox and returns the extension; the
        /// default names come from the getters above.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
	    IGPToolExtensionGen Create([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int Parent, [In, MarshalAs(UnmanagedType.Interface)] IGPToolbox destination);

        void PostCreateTool([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int Parent, [In, MarshalAs(UnmanagedType.Interface)] IGPToolExtensionGen ToolExtension);
        bool CanEdit();
        void Edit([In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int Parent, [In, MarshalAs(UnmanagedType.Interface)] IGPToolExtensionGen ToolExtension);
        #endregion
    }

    #endregion

}
