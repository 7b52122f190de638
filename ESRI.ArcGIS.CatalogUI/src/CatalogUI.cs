/*
 * Declares managed wrappers for COM classes of a catalog UI library: a property page, two dialogs
 * that create a feature dataset in a workspace, and a query object whose criteria are set and read
 * through paired accessors. Each class is marked ComImport with a GUID, so constructing one with
 * new asks COM to create the class with that CLSID. Every member is an extern InternalCall with no
 * managed body, and the runtime forwards each call to the matching interface slot on the COM
 * object, marshaling arguments as the attributes describe. No fields exist on the managed side, so
 * all state lives in the COM object. ClassInterfaceType.None means no class interface is
 * generated, and callers reach members through the declared interfaces or these public
 * declarations.
 */
namespace ESRI.ArcGIS.CatalogUI
{
	using System.Runtime.InteropServices;
	
	/// <summary>
	/// One wrapper serves four page interfaces whose members overlap by name. The public virtual
	/// members act as implicit implementations. Where IComPropertyPage2 or IComPropertyPage
	/// declares a member with the same signature, such as Deactivate, Apply or Cancel, the explicit
	/// implementations further down take precedence for that interface. A call made through
	/// IComPropertyPage.Apply therefore reaches that interface's own slot rather than the public
	/// Apply.
	/// </summary>
	[ComImport, Guid("94D9C1E3-51B9-4D14-8BD2-45F8F35511C6"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]	
	public class FeatureClassRepresentationsPageClass : FeatureClassRepresentationsPage, ESRI.ArcGIS.Framework.IPropertyPage, ESRI.ArcGIS.Framework.IPropertyPageContext, ESRI.ArcGIS.Framework.IComPropertyPage2, ESRI.ArcGIS.Framework.IComPropertyPage
	{
		/// <summary>
		/// The site is marshaled as the IPropertyPageSite interface pointer instead of a plain
		/// IUnknown, so the runtime obtains that specific interface from the managed reference
		/// before making the call.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void SetPageSite([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Framework.IPropertyPageSite pPageSite);
        /// <summary>
        /// bModal is a COM BOOL passed as a 32-bit integer, so callers pass 0 or a nonzero value,
        /// not a bool. The handle and rectangle structs go by reference. A three-argument call
        /// binds here, while a call with no arguments binds to the parameterless Activate that
        /// returns a handle. ComAliasName only records the COM type name and does not change
        /// marshaling.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Activate([In, ComAliasName("ESRI.ArcGIS.Framework.wireHWND")] ref ESRI.ArcGIS.Framework._RemotableHandle hWndParent, [In] ref ESRI.ArcGIS.Display.tagRECT pRect, [In] int bModal);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Deactivate();
        /// <summary>
        /// pPageInfo is an out struct, so the caller need not initialize it; the runtime copies the
        /// struct the COM side filled back into the managed variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void GetPageInfo(out ESRI.ArcGIS.Framework.tagPROPPAGEINFO pPageInfo);
        /// <summary>
        /// cObjects is the count handed to COM, and ppUnk travels as a reference to one IUnknown
        /// slot. A two-argument call binds here, and a single ISet argument binds to the
        /// IComPropertyPage2 overload instead.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void SetObjects([In] uint cObjects, [In, MarshalAs(UnmanagedType.IUnknown)] ref object ppUnk);
        /// <summary>
        /// Overloaded with the parameterless Show declared for IComPropertyPage2; passing a uint
        /// selects this one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Show([In] uint nCmdShow);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Move([In] ref ESRI.ArcGIS.Display.tagRECT pRect);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void IsPageDirty();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Apply();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Help([In, MarshalAs(UnmanagedType.LPWStr)] string pszHelpDir);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void TranslateAccelerator([In] ref ESRI.ArcGIS.Framework.tagMSG pMsg);
        /// <summary>
        /// get_Priority, set_Priority, get_Title and similar members are ordinary methods. C# never
        /// lets a method named get_X satisfy an interface property, so IComPropertyPage2 callers
        /// reach the explicit properties declared below instead.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual int get_Priority();
        /// <summary>
        /// UnmanagedType.Struct on an object parameter sends it as a VARIANT, so a managed array
        /// arrives on the COM side as a SAFEARRAY inside it. An argument whose static type is ISet
        /// binds to the ISet overload of Applies because that overload is more specific. An
        /// argument typed as object binds here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool Applies([In, MarshalAs(UnmanagedType.Struct)] object unkArray);
        /// <summary>
        /// Both the kind argument and the result cross as VARIANTs. The runtime converts the
        /// returned VARIANT back to a managed object, for example a string for a BSTR or a runtime
        /// callable wrapper for an interface pointer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public extern virtual object CreateCompatibleObject([In, MarshalAs(UnmanagedType.Struct)] object kind);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void QueryObject([In, MarshalAs(UnmanagedType.Struct)] object theObject);
        /// <summary>
        /// The returned BSTR is copied into a managed string, and the runtime frees the native
        /// string after the copy.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetHelpFile([In] int controlID);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual int GetHelpId([In] int controlID);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Cancel();
        /// <summary>
        /// Title crosses as a BSTR in both directions; get_Title below is the matching read.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_Title([In, MarshalAs(UnmanagedType.BStr)] string Title);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string get_Title();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_Priority([In] int Priority);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual int get_Width();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual int get_Height();
        /// <summary>
        /// Takes an IComPropertyPageSite, a different site type from the IPropertyPageSite that
        /// SetPageSite accepts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_PageSite([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Framework.IComPropertyPageSite p0);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool get_IsPageDirty();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string get_HelpFile();
        /// <summary>
        /// IComPropertyPage callers do not land here, because its get_HelpContextID has an explicit
        /// implementation further down.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual int get_HelpContextID([In] int controlID);
		/// <summary>
		/// The OLE_HANDLE result arrives as a plain 32-bit int, and the alias is metadata only.
		/// IComPropertyPage has its own explicit Activate below, so this public one is what callers
		/// reach through the class reference or through interfaces without an explicit match.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
		public extern virtual int Activate();
        /// <summary>
        /// An explicit implementation, so only a call through an IComPropertyPage2 reference
        /// reaches this slot. A call on the class reference goes to the public Deactivate.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Deactivate();
		// Implementation of interface IComPropertyPage2
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool Applies([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ISet objects);
		/// <summary>
		/// IComPropertyPage2's form of SetObjects takes the whole selection as one ISet interface
		/// pointer rather than a count plus an IUnknown reference.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void SetObjects([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ISet objects);
		/// <summary>
		/// The parameterless Show and Hide pair belongs to the IComPropertyPage2 member set, and
		/// only Show has a uint overload for the older page interface.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Show();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Hide();
		/// <summary>
		/// Explicit, like Cancel below, so that IComPropertyPage2 calls stay separate from the
		/// public Apply and Cancel.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Apply();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Cancel();
		/// <summary>
		/// No public member shares this name, so this single declaration serves IComPropertyPage2
		/// and any other listed interface that declares the same signature.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool QueryCancel();
		/// <summary>
		/// Explicit property implementations exist because the public get_/set_ methods cannot
		/// implement interface properties. Both accessors marshal the value as a BSTR.
		/// </summary>
		extern string ESRI.ArcGIS.Framework.IComPropertyPage2.Title
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set;
		}
		/// <summary>
		/// Priority has both accessors, so IComPropertyPage2 callers can read and write it through
		/// the property.
		/// </summary>
		extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Priority
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}
		/// <summary>
		/// Width and Height are read-only through IComPropertyPage2 and expose no setter.
		/// </summary>
		extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Width
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}
		extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Height
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}
		/// <summary>
		/// PageSite is write-only, so a site stored through this property cannot be read back
		/// through it.
		/// </summary>
		extern ESRI.ArcGIS.Framework.IComPropertyPageSite ESRI.ArcGIS.Framework.IComPropertyPage2.PageSite
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.Interface)]
			set;
		}
		/// <summary>
		/// Read-only through IComPropertyPage2; the public get_IsPageDirty method is a separate
		/// declaration.
		/// </summary>
		extern bool ESRI.ArcGIS.Framework.IComPropertyPage2.IsPageDirty
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}
		/// <summary>
		/// HelpFile is a getter-only BSTR property, and its string is copied out and freed like the
		/// other BSTR returns.
		/// </summary>
		extern string ESRI.ArcGIS.Framework.IComPropertyPage2.HelpFile
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
		/// <summary>
		/// From here to the end of the class, every member is an explicit IComPropertyPage
		/// implementation. Each takes precedence over the same-named public member for calls made
		/// through an IComPropertyPage reference.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern int ESRI.ArcGIS.Framework.IComPropertyPage.get_HelpContextID([In] int controlID);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
		extern int ESRI.ArcGIS.Framework.IComPropertyPage.Activate();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage.Deactivate();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern bool ESRI.ArcGIS.Framework.IComPropertyPage.Applies([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ISet objects);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage.SetObjects([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ISet objects);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage.Show();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage.Hide();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage.Apply();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage.Cancel();
	}
	/// <summary>
	/// Exposes the same DoModalCreate signature as FeatureDatasetDialogClass. The GUID and the
	/// declared coclass interface are the only differences, so which class is constructed decides
	/// which COM class handles the call.
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), Guid("B4F57D5E-001F-4760-92AD-71F9D8C6626D"), TypeLibType(TypeLibTypeFlags.FCanCreate)]	
    public class FeatureDatasetDefDialogClass : FeatureDatasetDefDialog, IFeatureDatasetDialog
	{
        /// <summary>
        /// The workspace travels as an interface pointer and the parent window handle as a 32-bit
        /// int. The returned IFeatureDataset is wrapped in a runtime callable wrapper, and a null
        /// interface pointer from COM becomes null.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual ESRI.ArcGIS.Geodatabase.IFeatureDataset DoModalCreate([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IFeatureWorkspace pFeatWS, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
	}
	/// <summary>
	/// Declares its interfaces in the opposite order to FeatureDatasetDefDialogClass. The GUID on
	/// this line selects a different COM class.
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), Guid("6EDC31DE-E3AD-11D2-99C1-0000F80372B4"), TypeLibType(TypeLibTypeFlags.FCanCreate)]	
    public class FeatureDatasetDialogClass : IFeatureDatasetDialog, FeatureDatasetDialog
	{
		/// <summary>
		/// Same marshaling as the other DoModalCreate. Callers should be ready for a null result,
		/// since a null interface pointer maps to null.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual  ESRI.ArcGIS.Geodatabase.IFeatureDataset DoModalCreate([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IFeatureWorkspace pFeatWS, [In, ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int parentWindow);
	}
	/// <summary>
	/// Implements five interfaces. Every member is a public get_/set_ or verb method, so callers
	/// use either the class reference or any listed interface.
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), Guid("4EA3E4EA-9DFA-11D3-A6CB-0008C7D3AE50"), TypeLibType(TypeLibTypeFlags.FCanCreate)]	
    public class FileSystemQueryClass : IXmlQuery, ESRI.ArcGIS.Catalog.IQuery, IArcIMSQuery, IFindDialogSettings, FileSystemQuery
	{
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string get_NameOfQuery();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_NameOfQuery([In, MarshalAs(UnmanagedType.BStr)] string Name);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string get_DatasetName();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_DatasetName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool get_IsCaseSensitive();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_IsCaseSensitive([In] bool IsCaseSensitive);
        /// <summary>
        /// The dataset type is exchanged as an INativeType interface pointer in both directions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geodatabase.INativeType get_DatasetType();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_DatasetType([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.INativeType ppNativeType);
        /// <summary>
        /// Envelope and NativeEnvelope are separate IEnvelope slots, each with its own getter and
        /// setter. The setters pass one interface pointer inward despite the pp-style parameter
        /// name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geometry.IEnvelope get_Envelope();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_Envelope([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.IEnvelope ppEnvelope);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.Geometry.IEnvelope get_NativeEnvelope();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_NativeEnvelope([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geometry.IEnvelope ppEnvelope);
        /// <summary>
        /// The operator enums cross as their underlying integer values, so the enum types in the
        /// Catalog namespace define the meaning of each value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual ESRI.ArcGIS.Catalog.esriFindEnvelopeOperator get_EnvelopeOperator();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_EnvelopeOperator([In] ESRI.ArcGIS.Catalog.esriFindEnvelopeOperator pOp);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual ESRI.ArcGIS.Catalog.esriFindDateType get_DateType();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_DateType([In] ESRI.ArcGIS.Catalog.esriFindDateType Type);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual ESRI.ArcGIS.Catalog.esriFindDateOperator get_DateOperator();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_DateOperator([In] ESRI.ArcGIS.Catalog.esriFindDateOperator op);
        /// <summary>
        /// Date1 and Date2 are plain BSTR strings, and no DateTime conversion happens here, so the
        /// text must already be in the form the COM object accepts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string get_Date1();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_Date1([In, MarshalAs(UnmanagedType.BStr)] string date);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string get_Date2();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_Date2([In, MarshalAs(UnmanagedType.BStr)] string date);
        /// <summary>
        /// Reports how many field queries the object holds; GetFieldQuery reads one of them by
        /// index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual int get_NumFieldQueries();
        /// <summary>
        /// Fills four out values for the field query at index. The two strings arrive as BSTRs that
        /// the runtime copies into managed strings and then frees.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void GetFieldQuery([In] int index, out ESRI.ArcGIS.Catalog.esriFindFieldType Type, out ESRI.ArcGIS.Catalog.esriFindFieldOperator op, [MarshalAs(UnmanagedType.BStr)] out string value, [MarshalAs(UnmanagedType.BStr)] out string tag);
        /// <summary>
        /// Adds one field query from the same four values that GetFieldQuery returns, with the
        /// strings sent as BSTRs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void AddFieldQuery([In] ESRI.ArcGIS.Catalog.esriFindFieldType Type, [In] ESRI.ArcGIS.Catalog.esriFindFieldOperator op, [In, MarshalAs(UnmanagedType.BStr)] string value, [In, MarshalAs(UnmanagedType.BStr)] string tag);
        /// <summary>
        /// Returns the class identifier as a UID interface object rather than a System.Guid.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.UID get_ClassID();
        /// <summary>
        /// Load and Save exchange the query's settings through an IPropertySet that the caller
        /// supplies.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IPropertySet pPropertySet);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IPropertySet pPropertySet);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual ESRI.ArcGIS.esriSystem.IPropertySet get_EngineProperties();
        /// <summary>
        /// Takes no arguments and returns nothing, so any effect is visible only through later
        /// calls such as GetExpression.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void BuildExpressions();
        /// <summary>
        /// Returns one expression string by index, copied from a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetExpression([In] int index);
	}
}
