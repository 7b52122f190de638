/*
 * Binds four COM classes, each fixed by its GUID, to managed types so that .NET code can create
 * them and call them through the interfaces they list. No member has a managed body. Each is
 * extern with MethodImplOptions.InternalCall, so the runtime's COM interop sends every call to the
 * native object. The MarshalAs, In and out attributes say how each argument crosses that boundary:
 * as an interface pointer, a BSTR string or a VARIANT. Several classes also implement catalog,
 * selection or transform event interfaces, so one object can be both a view and a receiver of
 * notifications.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.CatalogUI
{
	#pragma warning disable 1591

	/// <summary>
	/// Because of ComImport with this Guid, constructing the class creates the COM object
	/// registered under that CLSID. ClassInterfaceType.None exposes no class interface of its own,
	/// so callers reach the object only through the interfaces it lists.
	/// </summary>
	[ComImport]
	[Guid("EAB9CE2A-E777-11D1-AEE7-080009EC734B")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(2)]
	public class GxDialogClass : GxDialog, IGxDialog, Catalog.IGxObjectFilterCollection, Catalog.IGxSelectionEvents
	{
		/// <summary>
		/// The parent window goes across as an int handle under the OLE_HANDLE alias. The selection
		/// is an out interface pointer that the native call fills, and the bool comes straight back
		/// from the native method.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool DoModalOpen([ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] [In] int parentWindow, [MarshalAs(UnmanagedType.Interface)] out Catalog.IEnumGxObject Selection);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool DoModalSave([ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] [In] int parentWindow);
		/// <summary>
		/// The filter crosses as an interface pointer. The defaultFilter flag is marshaled as a
		/// plain bool next to it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddFilter([MarshalAs(UnmanagedType.Interface)] [In] Catalog.IGxObjectFilter Filter, [In] bool defaultFilter);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveAllFilters();
		/// <summary>
		/// The initiator is a VARIANT passed by reference (UnmanagedType.Struct on an object), so
		/// any COM-compatible value, or null, can identify who changed the selection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnSelectionChanged([MarshalAs(UnmanagedType.Interface)] [In] Catalog.IGxSelection Selection, [MarshalAs(UnmanagedType.Struct)] [In] ref object initiator);
	}
	
	/// <summary>
	/// Combines the view lifecycle members of IGxView (Applies, Activate, Deactivate, Refresh) with
	/// catalog and selection event sinks and a print entry on one COM object.
	/// </summary>
	[ComImport]
	[Guid("B1DE27B1-D892-11D1-AA81-064342000000")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(2)]
	public class GxDocumentationViewClass : GxDocumentationView, IGxView, IGxDocumentationView, Catalog.IGxCatalogEvents, Catalog.IGxSelectionEvents, IGxViewPrint
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Applies([MarshalAs(UnmanagedType.Interface)] [In] Catalog.IGxObject Selection);
		/// <summary>
		/// Hands the view both the application and the catalog as interface pointers in a single
		/// call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Activate([MarshalAs(UnmanagedType.Interface)] [In] IGxApplication application, [MarshalAs(UnmanagedType.Interface)] [In] Catalog.IGxCatalog Catalog);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deactivate();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Refresh();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SystemSettingChanged([In] int flag, [MarshalAs(UnmanagedType.BStr)] [In] string section);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Edit();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void EditProperties();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Synchronize();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnRefreshAll();
		/// <summary>
		/// These catalog event parameters carry no [In] attribute, but by-value interface
		/// parameters still marshal inward by default, so they behave like the [In] ones above.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnObjectAdded([MarshalAs(UnmanagedType.Interface)] Catalog.IGxObject @object);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnObjectDeleted([MarshalAs(UnmanagedType.Interface)] Catalog.IGxObject @object);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnObjectChanged([MarshalAs(UnmanagedType.Interface)] Catalog.IGxObject @object);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnObjectRefreshed([MarshalAs(UnmanagedType.Interface)] Catalog.IGxObject @object);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnSelectionChanged([MarshalAs(UnmanagedType.Interface)] [In] Catalog.IGxSelection Selection, [MarshalAs(UnmanagedType.Struct)] [In] ref object initiator);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Print();
	}
	
	/// <summary>
	/// Implements two generations of property page contract on one object. IPropertyPage and
	/// IPropertyPageContext use window handles, RECT and MSG structs. IComPropertyPage and
	/// IComPropertyPage2 use ISet and OLE_HANDLE. Where names collide, the later interfaces get
	/// explicit implementations further down, so the native entry that runs depends on the
	/// interface reference the caller holds.
	/// </summary>
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("2D6E3E08-E6C4-11D2-99C1-0000F80372B4")]
	[TypeLibType(2)]
	public class GxFileFilterDefinitionPageClass : GxFileFilterDefinitionPage, Framework.IPropertyPage, Framework.IPropertyPageContext, Framework.IComPropertyPage, Framework.IComPropertyPage2
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetPageSite([MarshalAs(UnmanagedType.Interface)] [In] Framework.IPropertyPageSite pPageSite);
		/// <summary>
		/// The parent window comes as a ref _RemotableHandle struct rather than an int, the page
		/// rectangle as a ref tagRECT, and the modal flag as an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Activate([ComAliasName("ESRI.ArcGIS.Framework.wireHWND")] [In] ref Framework._RemotableHandle hWndParent, [In] ref Display.tagRECT pRect, [In] int bModal);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deactivate();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetPageInfo(out Framework.tagPROPPAGEINFO pPageInfo);
		/// <summary>
		/// The count travels separately from the objects, and ppUnk is marshaled as a single
		/// IUnknown reference passed by ref.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetObjects([In] uint cObjects, [MarshalAs(UnmanagedType.IUnknown)] [In] ref object ppUnk);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Show([In] uint nCmdShow);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Move([In] ref Display.tagRECT pRect);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsPageDirty();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Apply();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Help([MarshalAs(UnmanagedType.LPWStr)] [In] string pszHelpDir);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void TranslateAccelerator([In] ref Framework.tagMSG pMsg);
		/// <summary>
		/// SpecialName marks these as accessor methods, but they are declared as ordinary methods,
		/// so C# callers invoke get_Priority() and its siblings directly rather than through a
		/// property.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_Priority();
		/// <summary>
		/// Takes the candidate objects as one VARIANT, unlike the ISet overload of Applies further
		/// down.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Applies([MarshalAs(UnmanagedType.Struct)] [In] object unkArray);
		/// <summary>
		/// Both the requested kind and the returned object cross as VARIANTs, so the caller must
		/// cast the result to whatever it expects.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object CreateCompatibleObject([MarshalAs(UnmanagedType.Struct)] [In] object kind);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void QueryObject([MarshalAs(UnmanagedType.Struct)] [In] object theObject);
		/// <summary>
		/// Returns the help file name as a BSTR for the given control ID. GetHelpId below takes the
		/// same control ID and returns an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetHelpFile([In] int controlID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int GetHelpId([In] int controlID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Cancel();
		/// <summary>
		/// set_Title and get_Title form a title accessor pair in method form. The explicit
		/// IComPropertyPage2.Title property below declares the same getter and setter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_Title([MarshalAs(UnmanagedType.BStr)] [In] string Title);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_Title();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_Priority([In] int Priority);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_Width();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_Height();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_PageSite([MarshalAs(UnmanagedType.Interface)] [In] Framework.IComPropertyPageSite p0);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_IsPageDirty();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_HelpFile();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_HelpContextID([In] int controlID);
		/// <summary>
		/// An overload of the IPropertyPage Activate that takes no arguments and returns the page's
		/// window as an int handle.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
		public virtual extern int Activate();
		/// <summary>
		/// Explicit because the public Deactivate already serves IPropertyPage, so this version is
		/// reachable only through an IComPropertyPage reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void Framework.IComPropertyPage.Deactivate();
		/// <summary>
		/// This overload takes the objects as an ISet interface, unlike the VARIANT overload above.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Applies([MarshalAs(UnmanagedType.Interface)] [In] esriSystem.ISet objects);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetObjects([MarshalAs(UnmanagedType.Interface)] [In] esriSystem.ISet objects);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Show();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Hide();
		/// <summary>
		/// Apply and Cancel have public counterparts from the other interfaces, so the
		/// IComPropertyPage versions stay explicit to keep both entries distinct.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void Framework.IComPropertyPage.Apply();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void Framework.IComPropertyPage.Cancel();

		/// <summary>
		/// The IComPropertyPage2 members repeat names already in public use, so each is implemented
		/// explicitly and is used only when the caller holds an IComPropertyPage2 reference. Title
		/// is read and written as a BSTR.
		/// </summary>
		extern string Framework.IComPropertyPage2.Title
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		extern int Framework.IComPropertyPage2.Priority
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}
		extern int Framework.IComPropertyPage2.Width
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		extern int Framework.IComPropertyPage2.Height
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		/// <summary>
		/// PageSite is set-only: the page receives its site as an interface pointer but exposes no
		/// getter for it.
		/// </summary>
		extern Framework.IComPropertyPageSite Framework.IComPropertyPage2.PageSite
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}
		extern bool Framework.IComPropertyPage2.IsPageDirty
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		extern string Framework.IComPropertyPage2.HelpFile
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
		/// <summary>
		/// HelpContextID takes a control ID, so it is declared as an accessor method rather than a
		/// plain property.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		extern int Framework.IComPropertyPage2.get_HelpContextID([In] int controlID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
		extern int Framework.IComPropertyPage2.Activate();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void Framework.IComPropertyPage2.Deactivate();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool Framework.IComPropertyPage2.Applies([MarshalAs(UnmanagedType.Interface)] [In] esriSystem.ISet objects);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void Framework.IComPropertyPage2.SetObjects([MarshalAs(UnmanagedType.Interface)] [In] esriSystem.ISet objects);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void Framework.IComPropertyPage2.Show();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void Framework.IComPropertyPage2.Hide();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void Framework.IComPropertyPage2.Apply();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void Framework.IComPropertyPage2.Cancel();
		/// <summary>
		/// Public and outside every explicit block, so it can be called on the class directly. The
		/// bool it returns comes from the native object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool QueryCancel();
	}

	/// <summary>
	/// Adds ITransformEvents to the view and catalog event sinks, so the same object also receives
	/// change notifications from a display transformation.
	/// </summary>
	[ComImport]
	[Guid("B1DE27B0-D892-11D1-AA81-064342000000")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(2)]
	public class GxGeographicViewClass : GxGeographicView, IGxView, IGxGeographicView, IGxGeographicView2, Catalog.IGxSelectionEvents, Catalog.IGxCatalogEvents, Display.ITransformEvents
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Applies([MarshalAs(UnmanagedType.Interface)] [In] Catalog.IGxObject Selection);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Activate([MarshalAs(UnmanagedType.Interface)] [In] IGxApplication application, [MarshalAs(UnmanagedType.Interface)] [In] Catalog.IGxCatalog Catalog);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Deactivate();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Refresh();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SystemSettingChanged([In] int flag, [MarshalAs(UnmanagedType.BStr)] [In] string section);

		/// <summary>
		/// These three read-only properties return interface pointers to the displayed layer, the
		/// screen display and the map. They are explicit, so they need an IGxGeographicView2
		/// reference.
		/// </summary>
		extern Carto.ILayer IGxGeographicView2.DisplayedLayer
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
		extern Display.IScreenDisplay IGxGeographicView2.MapDisplay
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
		extern Carto.IMap IGxGeographicView2.Map
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnSelectionChanged([MarshalAs(UnmanagedType.Interface)] [In] Catalog.IGxSelection Selection, [MarshalAs(UnmanagedType.Struct)] [In] ref object initiator);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnRefreshAll();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnObjectAdded([MarshalAs(UnmanagedType.Interface)] Catalog.IGxObject @object);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnObjectDeleted([MarshalAs(UnmanagedType.Interface)] Catalog.IGxObject @object);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnObjectChanged([MarshalAs(UnmanagedType.Interface)] Catalog.IGxObject @object);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OnObjectRefreshed([MarshalAs(UnmanagedType.Interface)] Catalog.IGxObject @object);
		/// <summary>
		/// Each transform callback receives the changed IDisplayTransformation as sender.
		/// VisibleBoundsUpdated and DeviceFrameUpdated also pass a bool that reports whether the
		/// size changed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void BoundsUpdated([MarshalAs(UnmanagedType.Interface)] Display.IDisplayTransformation sender);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void VisibleBoundsUpdated([MarshalAs(UnmanagedType.Interface)] Display.IDisplayTransformation sender, bool sizeChanged);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DeviceFrameUpdated([MarshalAs(UnmanagedType.Interface)] Display.IDisplayTransformation sender, bool sizeChanged);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ResolutionUpdated([MarshalAs(UnmanagedType.Interface)] Display.IDisplayTransformation sender);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RotationUpdated([MarshalAs(UnmanagedType.Interface)] Display.IDisplayTransformation sender);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void UnitsUpdated([MarshalAs(UnmanagedType.Interface)] Display.IDisplayTransformation sender);
	}

	#pragma warning restore 1591
}
