/*
 * Wraps a COM property page object so managed code can create it and drive it through OLE's
 * IPropertyPage and the ArcGIS IPropertyPageContext, IComPropertyPage and IComPropertyPage2
 * interfaces. Every member is an extern InternalCall with no managed body, so the runtime hands
 * each call to the COM object's implementation of the matching interface. All state (site, edited
 * objects, dirty flag) lives in that object. Members whose names clash across interfaces are split
 * into public and explicit forms so each interface keeps its own entry.
 */
using System;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Catalog;
using ESRI.ArcGIS.Framework;
using ESRI.ArcGIS.Display;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Carto;

namespace ESRI.ArcGIS.CatalogUI {
	/// <summary>
	/// ComImport with this Guid makes new create the COM object by its class ID;
	/// ClassInterfaceType.None means no class interface is generated, so callers reach the object
	/// only through the interfaces listed; FCanCreate marks the class as creatable.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None), Guid("D7894778-4843-4141-A988-D74FDB49193D")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport()]
	public class NetworkDirectionsShieldsPageClass : NetworkDirectionsShieldsPage, IPropertyPage, IPropertyPageContext, IComPropertyPage, IComPropertyPage2 {
		/// <summary>
		/// The site passed here is the page's route back to its host frame; under the OLE page
		/// contract it is set before Activate, and a null site is passed when the page is torn
		/// down.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void SetPageSite([In, MarshalAs(UnmanagedType.Interface)] IPropertyPageSite pPageSite);
		/// <summary>
		/// Creates the page window as a child of hWndParent at pRect, both passed by reference as
		/// the OLE signature requires; bModal is a COM BOOL, so any nonzero value means the page
		/// sits in a modal dialog.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Activate([In, ComAliasName("ESRI.ArcGIS.Framework.wireHWND")] ref _RemotableHandle hWndParent, [In] ref tagRECT pRect, [In] int bModal);
		/// <summary>
		/// Destroys the window made by Activate; this public member serves IPropertyPage, while
		/// IComPropertyPage's Deactivate is declared separately below.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Deactivate();
		/// <summary>
		/// The page fills the tagPROPPAGEINFO struct and the caller reads it back through the out
		/// parameter.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void GetPageInfo(out tagPROPPAGEINFO pPageInfo);
		/// <summary>
		/// cObjects gives how many objects are being edited and ppUnk carries their IUnknown
		/// reference; the page reads from and later writes to these objects.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void SetObjects([In] uint cObjects, [In, MarshalAs(UnmanagedType.IUnknown)] ref object ppUnk);
		/// <summary>
		/// nCmdShow takes Win32 show-window codes, for example SW_SHOW or SW_HIDE.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Show([In] uint nCmdShow);
		/// <summary>
		/// Repositions the page window created by Activate to pRect, without recreating it.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Move([In] ref tagRECT pRect);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void IsPageDirty();
		/// <summary>
		/// Pushes the page's edits to the objects given in SetObjects; this public member serves
		/// IPropertyPage, distinct from the explicit IComPropertyPage.Apply below.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Apply();
		/// <summary>
		/// pszHelpDir is marshaled as a null-terminated UTF-16 pointer (LPWStr), not as a BSTR like
		/// the other string parameters here.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Help([In, MarshalAs(UnmanagedType.LPWStr)] string pszHelpDir);
		/// <summary>
		/// Gives the page first look at the keyboard message in tagMSG so it can handle its own
		/// accelerator keys.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void TranslateAccelerator([In] ref tagMSG pMsg);
		/// <summary>
		/// From here on the members come from the ArcGIS page interfaces; object parameters marked
		/// Struct cross as COM VARIANTs, and BStr string returns are converted to managed strings
		/// by the marshaler.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual int get_Priority();
		/// <summary>
		/// Takes the candidate objects packed in a VARIANT and passes the COM object's bool answer
		/// straight back.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool Applies([In, MarshalAs(UnmanagedType.Struct)] object unkArray);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public extern virtual object CreateCompatibleObject([In, MarshalAs(UnmanagedType.Struct)] object kind);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void QueryObject([In, MarshalAs(UnmanagedType.Struct)] object theObject);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetHelpFile([In] int controlID);
		/// <summary>
		/// GetHelpId and GetHelpFile both take a control ID, so help can be looked up per control
		/// on the page.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual int GetHelpId([In] int controlID);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Cancel();
		/// <summary>
		/// The get_ and set_ methods from here through get_HelpContextID serve the IComPropertyPage
		/// properties; IComPropertyPage2 gets its own explicit properties further down.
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
		/// The site is write-only on this interface: there is no matching getter.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void set_PageSite([In, MarshalAs(UnmanagedType.Interface)] IComPropertyPageSite p0);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool get_IsPageDirty();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string get_HelpFile();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual int get_HelpContextID([In] int controlID);
		/// <summary>
		/// This overload takes no parameters, so it sits beside IPropertyPage's Activate; it
		/// returns the page window's handle as an int under the OLE_HANDLE alias.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
		public extern virtual int Activate();
		/// <summary>
		/// Explicit because a public void Deactivate() already serves IPropertyPage; this form
		/// binds the call to IComPropertyPage's own entry.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage.Deactivate();
		/// <summary>
		/// Applies and SetObjects here take an ArcGIS ISet rather than a VARIANT or IUnknown, so
		/// they overload the earlier members instead of clashing with them.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool Applies([In, MarshalAs(UnmanagedType.Interface)] ISet objects);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void SetObjects([In, MarshalAs(UnmanagedType.Interface)] ISet objects);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Show();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual void Hide();
		/// <summary>
		/// Apply and Cancel are explicit for IComPropertyPage because public members with the same
		/// signatures already serve IPropertyPage and IPropertyPageContext.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage.Apply();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage.Cancel();
		/// <summary>
		/// Each IComPropertyPage2 member from here on is an explicit extern, so calls through that
		/// interface reach its own entries and not the IComPropertyPage members above; the
		/// marshaling attributes sit on the individual accessors.
		/// </summary>
		extern string ESRI.ArcGIS.Framework.IComPropertyPage2.Title {
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get ;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.BStr)]
			set ;
		}

		extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Priority {
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get ;
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In]
			set ;
		}

		extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Width {
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get ;
		}

		extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Height {
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get ;
		}

		/// <summary>
		/// Setter only, matching the write-only set_PageSite above.
		/// </summary>
		extern ESRI.ArcGIS.Framework.IComPropertyPageSite ESRI.ArcGIS.Framework.IComPropertyPage2.PageSite {
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In, MarshalAs(UnmanagedType.Interface)]
			set ;
		}

		extern bool ESRI.ArcGIS.Framework.IComPropertyPage2.IsPageDirty {
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get ;
		}

		extern string ESRI.ArcGIS.Framework.IComPropertyPage2.HelpFile {
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get ;
		}

		/// <summary>
		/// Declared as a method rather than a property because it takes controlID, and a C#
		/// property can only take parameters as an indexer.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern int ESRI.ArcGIS.Framework.IComPropertyPage2.get_HelpContextID([In] int controlID);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE")]
		extern int ESRI.ArcGIS.Framework.IComPropertyPage2.Activate();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Deactivate();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern bool ESRI.ArcGIS.Framework.IComPropertyPage2.Applies([In, MarshalAs(UnmanagedType.Interface)] ISet objects);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage2.SetObjects([In, MarshalAs(UnmanagedType.Interface)] ISet objects);
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Show();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Hide();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Apply();
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		extern void ESRI.ArcGIS.Framework.IComPropertyPage2.Cancel();
		/// <summary>
		/// Its name clashes with no other interface member, so one public declaration serves; the
		/// bool is the COM object's answer on whether a cancel may proceed.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public extern virtual bool QueryCancel();
	}
}
