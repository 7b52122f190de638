/*
 * Declares managed COM interop types for catalog user-interface objects: three creatable classes,
 * each paired with an interface that names it through CoClassAttribute, plus four IUnknown-based
 * interfaces for dialogs and a parameter page. Every member is extern and marked InternalCall, so
 * the runtime forwards each call through COM to the native object, and no managed logic runs here.
 * Writing new GxTableView() in C# creates a GxTableViewClass, because the compiler follows the
 * CoClass link on a ComImport interface. In the IUnknown-based interfaces declared here, member
 * order fixes the vtable slots, so members must not be reordered or removed.
 */
namespace ESRI.ArcGIS.CatalogUI
{

   /// <summary>
   /// Empty interface that joins the four property-page interfaces under one type. Its Guid is the
   /// interface ID the runtime asks the native object for. CoClassAttribute makes new
   /// GxShapefileIndexPage() build a GxShapefileIndexPageClass.
   /// </summary>
   [System.Runtime.InteropServices.ComImport()]
   [System.Runtime.InteropServices.CoClassAttribute(typeof(GxShapefileIndexPageClass))]
   [System.Runtime.InteropServices.Guid("EAFE2776-F602-4EB2-A833-E3A6CA13D3B1")]
   [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
   public interface GxShapefileIndexPage : ESRI.ArcGIS.Framework.IPropertyPage, ESRI.ArcGIS.Framework.IPropertyPageContext, ESRI.ArcGIS.Framework.IComPropertyPage, ESRI.ArcGIS.Framework.IComPropertyPage2
   {
   }

   /// <summary>
   /// Constructing this class makes the runtime create the COM object registered under this class
   /// GUID; FCanCreate marks it as creatable. ClassInterfaceType.None means no class interface is
   /// generated, so calls reach the object only through the interfaces listed. Several names appear
   /// more than once, either as overloads or as explicit implementations, because the implemented
   /// interfaces declare overlapping members; each version binds to its own interface slot.
   /// </summary>
   [System.Runtime.InteropServices.ComImport(), System.Runtime.InteropServices.Guid("65EBBA7E-7816-11D3-A662-0008C7D3AE8D"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
   public class GxShapefileIndexPageClass : GxShapefileIndexPage, ESRI.ArcGIS.Framework.IPropertyPage, ESRI.ArcGIS.Framework.IPropertyPageContext, ESRI.ArcGIS.Framework.IComPropertyPage, ESRI.ArcGIS.Framework.IComPropertyPage2
   {
      /// <summary>
      /// Hands the page its site, marshalled as a COM interface pointer rather than a VARIANT.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void SetPageSite([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Framework.IPropertyPageSite pPageSite);
      /// <summary>
      /// The parent window and rectangle structures go by reference, so no managed copy is kept.
      /// bModal is an int carrying a COM BOOL, where zero means false and any nonzero value means
      /// true.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Activate([System.Runtime.InteropServices.In, System.Runtime.InteropServices.ComAliasName("ESRI.ArcGIS.Framework.wireHWND")] ref ESRI.ArcGIS.Framework._RemotableHandle hWndParent, [System.Runtime.InteropServices.In] ref ESRI.ArcGIS.Display.tagRECT pRect, [System.Runtime.InteropServices.In] int bModal);
      /// <summary>
      /// Public parameterless Deactivate. IComPropertyPage and IComPropertyPage2 get explicit
      /// versions further down, so a call through either of those interfaces reaches its own slot
      /// instead of this one.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Deactivate();
      /// <summary>
      /// The native object fills the structure, which is copied back through the out parameter; the
      /// caller supplies no starting value.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void GetPageInfo(out ESRI.ArcGIS.Framework.tagPROPPAGEINFO pPageInfo);
      /// <summary>
      /// Count-and-reference form of SetObjects. The object is marshalled as a raw IUnknown
      /// pointer, not a VARIANT. The ISet overload further down takes the objects as one set
      /// instead.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void SetObjects([System.Runtime.InteropServices.In] uint cObjects, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] ref object ppUnk);
      /// <summary>
      /// Takes a numeric show command; the parameterless Show further down is a separate overload
      /// for a different interface slot.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Show([System.Runtime.InteropServices.In] uint nCmdShow);
      /// <summary>
      /// Passes the new page rectangle by reference.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Move([System.Runtime.InteropServices.In] ref ESRI.ArcGIS.Display.tagRECT pRect);
      /// <summary>
      /// Returns nothing in managed code; the dirty flag as a bool comes from get_IsPageDirty
      /// further down.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void IsPageDirty();
      /// <summary>
      /// Public Apply; the explicit IComPropertyPage and IComPropertyPage2 versions below take
      /// precedence for calls made through those interfaces.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Apply();
      /// <summary>
      /// The help directory is marshalled as a null-terminated wide-character pointer (LPWStr),
      /// unlike the BSTR strings used elsewhere in this class.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Help([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)] string pszHelpDir);
      /// <summary>
      /// The message structure is passed by reference into native code.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void TranslateAccelerator([System.Runtime.InteropServices.In] ref ESRI.ArcGIS.Framework.tagMSG pMsg);
      /// <summary>
      /// SpecialName marks this as a property getter, so it backs a Priority property of an
      /// implemented interface and pairs with set_Priority below. IComPropertyPage2.Priority has
      /// its own explicit accessors.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      public virtual extern int get_Priority();
      /// <summary>
      /// UnmanagedType.Struct packs the argument into a VARIANT, so any managed value can be
      /// passed. The ISet overload further down is chosen when the argument's static type is ISet.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern bool Applies([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object unkArray);
      /// <summary>
      /// Both the kind argument and the result travel as VARIANTs, so the caller must cast the
      /// returned object.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
      public virtual extern object CreateCompatibleObject([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object kind);
      /// <summary>
      /// The object is passed in as a VARIANT; nothing comes back through this call.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void QueryObject([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object theObject);
      /// <summary>
      /// The native BSTR result is converted to a managed string. controlID selects which control's
      /// help file is returned.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      public virtual extern string GetHelpFile([System.Runtime.InteropServices.In] int controlID);
      /// <summary>
      /// Returns the help ID for the control named by controlID, paired with GetHelpFile above.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern int GetHelpId([System.Runtime.InteropServices.In] int controlID);
      /// <summary>
      /// Public Cancel; the explicit IComPropertyPage and IComPropertyPage2 versions further down
      /// serve those interfaces.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Cancel();
      /// <summary>
      /// Setter for a Title property, with the value marshalled as a BSTR; get_Title follows.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      public virtual extern void set_Title([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Title);
      /// <summary>
      /// Getter paired with set_Title; the BSTR result becomes a managed string.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      public virtual extern string get_Title();
      /// <summary>
      /// Setter paired with get_Priority above.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      public virtual extern void set_Priority([System.Runtime.InteropServices.In] int Priority);
      /// <summary>
      /// Read-only: no set_Width is declared.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      public virtual extern int get_Width();
      /// <summary>
      /// Read-only: no set_Height is declared.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      public virtual extern int get_Height();
      /// <summary>
      /// Write-only accessor: no PageSite getter exists here, and the explicit
      /// IComPropertyPage2.PageSite property likewise has only a setter.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      public virtual extern void set_PageSite([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Framework.IComPropertyPageSite p0);
      /// <summary>
      /// Returns the dirty state as a bool, unlike the void IsPageDirty method above.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      public virtual extern bool get_IsPageDirty();
      /// <summary>
      /// Read-only help file path, marshalled as a BSTR.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
      public virtual extern string get_HelpFile();
      /// <summary>
      /// An accessor that takes an argument, so HelpContextID is a property indexed by control ID.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      public virtual extern int get_HelpContextID([System.Runtime.InteropServices.In] int controlID);
      /// <summary>
      /// Returns a window handle typed as OLE_HANDLE in the type library and carried as a 32-bit
      /// int. It differs from the three-argument Activate only in its parameters and return type.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
      public virtual extern int Activate();
      /// <summary>
      /// Explicit version, so IComPropertyPage's Deactivate binds here and not to the public
      /// Deactivate. It is callable only through an IComPropertyPage reference.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern void ESRI.ArcGIS.Framework.IComPropertyPage.Deactivate();
      /// <summary>
      /// Set-based Applies; the objects travel as one ISet interface pointer.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern bool Applies([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ISet objects);
      /// <summary>
      /// Set-based SetObjects, separate from the count-and-reference overload above.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void SetObjects([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ISet objects);
      /// <summary>
      /// Parameterless Show, distinct from Show(uint) above.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Show();
      /// <summary>
      /// Hides the page; no argument.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Hide();
      /// <summary>
      /// Explicit Apply reached only through IComPropertyPage.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern void ESRI.ArcGIS.Framework.IComPropertyPage.Apply();
      /// <summary>
      /// Explicit Cancel reached only through IComPropertyPage.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern void ESRI.ArcGIS.Framework.IComPropertyPage.Cancel();
      /// <summary>
      /// Each accessor carries its own InternalCall attribute. The param: target puts BStr
      /// marshalling on the setter's value, and the return: target puts it on the getter's result.
      /// </summary>
      extern string ESRI.ArcGIS.Framework.IComPropertyPage2.Title { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In][param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]set; }
      /// <summary>
      /// Explicit Priority property with both accessors; reachable only through IComPropertyPage2.
      /// </summary>
      extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Priority { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In]set; }
      /// <summary>
      /// Get-only explicit Width.
      /// </summary>
      extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Width { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]get; }
      /// <summary>
      /// Get-only explicit Height.
      /// </summary>
      extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Height { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]get; }
      /// <summary>
      /// Set-only: the site can be assigned through IComPropertyPage2 but not read back.
      /// </summary>
      extern ESRI.ArcGIS.Framework.IComPropertyPageSite ESRI.ArcGIS.Framework.IComPropertyPage2.PageSite { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In][param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]set; }
      /// <summary>
      /// Get-only explicit dirty flag.
      /// </summary>
      extern bool ESRI.ArcGIS.Framework.IComPropertyPage2.IsPageDirty { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]get; }
      /// <summary>
      /// Get-only explicit help file, returned as a BSTR.
      /// </summary>
      extern string ESRI.ArcGIS.Framework.IComPropertyPage2.HelpFile { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]get; }
      /// <summary>
      /// Explicit IComPropertyPage2 form of the HelpContextID getter, declared as an accessor
      /// method because it takes controlID.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [System.Runtime.CompilerServices.SpecialName()]
      extern int ESRI.ArcGIS.Framework.IComPropertyPage2.get_HelpContextID([System.Runtime.InteropServices.In] int controlID);
      /// <summary>
      /// Explicit IComPropertyPage2 Activate, returning the same OLE_HANDLE-typed int as the public
      /// one.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
      extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Activate();
      /// <summary>
      /// Explicit IComPropertyPage2 Deactivate.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Deactivate();
      /// <summary>
      /// Explicit IComPropertyPage2 Applies taking an ISet.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern bool ESRI.ArcGIS.Framework.IComPropertyPage2.Applies([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ISet objects);
      /// <summary>
      /// Explicit IComPropertyPage2 SetObjects taking an ISet.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern void ESRI.ArcGIS.Framework.IComPropertyPage2.SetObjects([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.ISet objects);
      /// <summary>
      /// Explicit IComPropertyPage2 Show.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Show();
      /// <summary>
      /// Explicit IComPropertyPage2 Hide.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Hide();
      /// <summary>
      /// Explicit IComPropertyPage2 Apply.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Apply();
      /// <summary>
      /// Explicit IComPropertyPage2 Cancel.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Cancel();
      /// <summary>
      /// With no MarshalAs, the native result is read as a 4-byte BOOL and converted to bool.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern bool QueryCancel();
   }

   /// <summary>
   /// Empty interface joining the view, event, table-view and print interfaces; CoClassAttribute
   /// makes new GxTableView() create a GxTableViewClass.
   /// </summary>
   [System.Runtime.InteropServices.ComImport]
   [System.Runtime.InteropServices.Guid("D1A96E18-BFA4-4CC7-A55E-D59E5C7C860C")]
   [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
   [System.Runtime.InteropServices.CoClassAttribute(typeof(GxTableViewClass))]
   public interface GxTableView : IGxView, ESRI.ArcGIS.Catalog.IGxSelectionEvents, ESRI.ArcGIS.Catalog.IGxCatalogEvents, IGxTableView2, IGxViewPrint
   {
   }

   /// <summary>
   /// Creatable class for the COM object with this class GUID. With ClassInterfaceType.None,
   /// callers use the listed interfaces, including the two event interfaces, so an instance can
   /// receive catalog and selection notifications.
   /// </summary>
   [System.Runtime.InteropServices.ComImport]
   [System.Runtime.InteropServices.Guid("9C34344D-99DC-11D2-AF6A-080009EC734B")]
   [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
   [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
   public class GxTableViewClass : GxTableView, IGxView, ESRI.ArcGIS.Catalog.IGxSelectionEvents, ESRI.ArcGIS.Catalog.IGxCatalogEvents, IGxTableView2, IGxViewPrint
   {
      /// <summary>
      /// Takes a single IGxObject marshalled as an interface pointer and returns a bool.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern bool Applies([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject Selection);
      /// <summary>
      /// Receives both the application and the catalog as interface pointers in one call.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Activate([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IGxApplication application, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxCatalog Catalog);
      /// <summary>
      /// Parameterless; no state is passed back.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Deactivate();
      /// <summary>
      /// Parameterless refresh request forwarded to the native object.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Refresh();
      /// <summary>
      /// flag is a plain int, and section is marshalled as a BSTR.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void SystemSettingChanged([System.Runtime.InteropServices.In] int flag, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string section);
      /// <summary>
      /// The selection comes as an interface pointer. The initiator is a VARIANT passed by
      /// reference, so the native side sees the caller's variable rather than a copy.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnSelectionChanged([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxSelection Selection, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object initiator);
      /// <summary>
      /// Parameterless notification.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnRefreshAll();
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnObjectAdded([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
      /// <summary>
      /// Same signature shape as OnObjectAdded.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnObjectDeleted([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
      /// <summary>
      /// Same signature shape as OnObjectAdded.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnObjectChanged([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
      /// <summary>
      /// Same signature shape as OnObjectAdded.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnObjectRefreshed([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
      /// <summary>
      /// Passes one IGxObject to the view as an interface pointer.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void SetObject([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject pObject);
      /// <summary>
      /// With no MarshalAs, the bool is sent as a 4-byte BOOL, where true becomes a nonzero value.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void FilterRasterCatalog(bool filter);
      /// <summary>
      /// Parameterless print request.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Print();
   }

   /// <summary>
   /// Empty interface joining the event, tree-view and view interfaces; new GxTreeView() creates a
   /// GxTreeViewClass through the CoClass link.
   /// </summary>
   [System.Runtime.InteropServices.ComImport]
   [System.Runtime.InteropServices.Guid("459AFF9A-4834-463D-B0F1-67E04E23322A")]
   [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
   [System.Runtime.InteropServices.CoClassAttribute(typeof(GxTreeViewClass))]
   public interface GxTreeView : ESRI.ArcGIS.Catalog.IGxCatalogEvents, ESRI.ArcGIS.Catalog.IGxSelectionEvents, IGxTreeView, IGxView
   {
   }

   /// <summary>
   /// Creatable class for the COM object with this class GUID. It shares the view and event member
   /// signatures of GxTableViewClass and adds the tree-view members.
   /// </summary>
   [System.Runtime.InteropServices.ComImport]
   [System.Runtime.InteropServices.Guid("B1DE27AD-D892-11D1-AA81-064342000000")]
   [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
   [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
   public class GxTreeViewClass : GxTreeView, ESRI.ArcGIS.Catalog.IGxCatalogEvents, ESRI.ArcGIS.Catalog.IGxSelectionEvents, IGxTreeView, IGxView
   {
      /// <summary>
      /// Parameterless notification.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnRefreshAll();
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnObjectAdded([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
      /// <summary>
      /// Same signature shape as OnObjectAdded.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnObjectDeleted([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
      /// <summary>
      /// Same signature shape as OnObjectAdded.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnObjectChanged([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
      /// <summary>
      /// Same signature shape as OnObjectAdded.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnObjectRefreshed([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
      /// <summary>
      /// The initiator VARIANT is passed by reference, as in GxTableViewClass.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void OnSelectionChanged([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxSelection Selection, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object initiator);
      /// <summary>
      /// Takes the selection to expand as an interface pointer.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void ExpandSelection([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxSelection Selection);
      /// <summary>
      /// Parameterless.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void BeginRename();
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void EnsureVisible([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject @object);
      /// <summary>
      /// Same signature as the table view's Applies.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern bool Applies([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxObject Selection);
      /// <summary>
      /// Same signature as the table view's Activate.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Activate([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IGxApplication application, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Catalog.IGxCatalog Catalog);
      /// <summary>
      /// Parameterless.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Deactivate();
      /// <summary>
      /// Parameterless.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void Refresh();
      /// <summary>
      /// flag is an int, and section is a BSTR.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      public virtual extern void SystemSettingChanged([System.Runtime.InteropServices.In] int flag, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string section);
   }

   /// <summary>
   /// No class in this namespace implements it, so it is obtained by casting a COM object, which
   /// makes the runtime query for this interface ID. FOleAutomation marks it as limited to
   /// automation-compatible types.
   /// </summary>
   [System.Runtime.InteropServices.ComImport]
   [System.Runtime.InteropServices.Guid("B2772436-4029-4B58-ABD2-8E4AD62EA569")]
   [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
   [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation)]
   public interface IAGSConnectionAdminDialog
   {
      /// <summary>
      /// hParent carries the parent window handle as a 32-bit int. selectedResources is a VARIANT
      /// marked In and Out, so the value the caller passes in can be replaced with what the native
      /// side writes back. The new connection comes back as an interface pointer.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
      ESRI.ArcGIS.GISClient.IAGSServerConnection DoModalCreateServerConnection([System.Runtime.InteropServices.In, System.Runtime.InteropServices.ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object selectedResources);
      /// <summary>
      /// Returns nothing directly. Both selectedResources and ppGxAGSConn are In and Out by
      /// reference, so the caller reads the results from the variables it passed, and the
      /// connection variable may be replaced.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      void DoModalUpdateServerConnection([System.Runtime.InteropServices.In, System.Runtime.InteropServices.ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object selectedResources, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref ESRI.ArcGIS.Catalog.IGxAGSConnection ppGxAGSConn);
   }

   /// <summary>
   /// Single-method dialog interface, obtained by casting a COM object to it.
   /// </summary>
   [System.Runtime.InteropServices.ComImport]
   [System.Runtime.InteropServices.Guid("CAC7E0E9-BDE5-4A18-A18F-92B6B0BF86F4")]
   [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
   [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation)]
   public interface IAGSObjectAdminDialog
   {
      /// <summary>
      /// Takes the parent window handle and a server connection name. It returns the creation
      /// properties as an interface pointer.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
      ESRI.ArcGIS.Catalog.IAGSObjectCreationProperties DoModalCreateServerObject([System.Runtime.InteropServices.In, System.Runtime.InteropServices.ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.GISClient.IAGSServerConnectionName pServerConnName);
   }

   /// <summary>
   /// Declares no base interface, so it does not include IAGSObjectAdminDialog. An object must be
   /// queried separately for each one.
   /// </summary>
   [System.Runtime.InteropServices.ComImport]
   [System.Runtime.InteropServices.Guid("2024BC01-B2D4-4ADC-B25C-B623E1ABE338")]
   [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
   [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation)]
   public interface IAGSObjectAdminDialog2
   {
      /// <summary>
      /// Like DoModalCreateServerObject but with an extra folderName argument marshalled as a BSTR.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
      ESRI.ArcGIS.Catalog.IAGSObjectCreationProperties DoModalCreateService([System.Runtime.InteropServices.In, System.Runtime.InteropServices.ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")] int hParent, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.GISClient.IAGSServerConnectionName pServerConnName, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string folderName);
   }

   /// <summary>
   /// Four parameterless-or-bool methods whose slot order follows their declaration order here.
   /// </summary>
   [System.Runtime.InteropServices.ComImport]
   [System.Runtime.InteropServices.Guid("674787AC-FEF9-4932-B03C-BCBB1576A7EF")]
   [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
   [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation)]
   public interface IAGSParameterPage
   {
      /// <summary>
      /// Parameterless.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      void UpdatePage();
      /// <summary>
      /// commitApply is a bool sent as a 4-byte BOOL.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      void QueryPage([System.Runtime.InteropServices.In] bool commitApply);
      /// <summary>
      /// Parameterless.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      void RefreshPage();
      /// <summary>
      /// Parameterless; last slot of this interface.
      /// </summary>
      [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      void ClosePage();
   }
}
