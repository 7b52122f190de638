/*
 * Declares a COM workspace factory class for toolboxes: opening, creating, copying and moving
 * workspaces, checking whether files or folders hold one, and reading connection properties. Every
 * member is an extern InternalCall, so the runtime dispatches each call to the COM object
 * identified by the Guid. The IWorkspaceFactory members appear twice, once as public virtual
 * methods and again as explicit IWorkspaceFactory2 implementations with the same signatures.
 * OpenFromString adds opening from a connection string, and ISupportErrorInfo is implemented as
 * well.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

using ESRI.ArcGIS;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
#pragma warning disable 1591

namespace ESRI.ArcGIS.Geoprocessing
{
	/// <summary>
	/// ComImport with no managed bodies means instances are COM objects. TypeLibType(2) is the
	/// creatable flag, and ClassInterface 0 suppresses a generated class interface, so calls go
	/// through the listed interfaces or these externs.
	/// </summary>
	[ComImport]
	[Guid("e9231b31-2a34-4729-8de2-12cf39674b1b")]
	[TypeLibType(2)]
	[ClassInterface((short) 0)]
	public class ToolboxWorkspaceFactoryClass : ToolboxWorkspaceFactory, IWorkspaceFactory, IWorkspaceFactory2, IToolboxWorkspaceFactory, ISupportErrorInfo
	{
		/// <summary>
		/// Connection properties arrive as an IPropertySet; hWnd is a window handle typed as
		/// OLE_HANDLE and carried as a 32-bit int.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IWorkspace Open([In, MarshalAs(UnmanagedType.Interface)] IPropertySet ConnectionProperties, [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE"), In] int hWnd);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IWorkspace OpenFromFile([In, MarshalAs(UnmanagedType.BStr)] string fileName, [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE"), In] int hWnd);
		/// <summary>
		/// Create takes the parent directory and the name separately and returns an IWorkspaceName
		/// rather than an IWorkspace, so a caller that wants the workspace itself must open it
		/// separately.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IWorkspaceName Create([In, MarshalAs(UnmanagedType.BStr)] string parentDirectory, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.Interface)] IPropertySet ConnectionProperties, [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE"), In] int hWnd);
		/// <summary>
		/// ContainsWorkspace and GetWorkspaceName both take a parent directory plus an IFileNames
		/// collection; the first returns yes or no, and the second returns the name.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual bool ContainsWorkspace([In, MarshalAs(UnmanagedType.BStr)] string parentDirectory, [In, MarshalAs(UnmanagedType.Interface)] IFileNames fileNames);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IWorkspaceName GetWorkspaceName([In, MarshalAs(UnmanagedType.BStr)] string parentDirectory, [In, MarshalAs(UnmanagedType.Interface)] IFileNames fileNames);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual UID GetClassID();
		/// <summary>
		/// IsWorkspace takes a single file name, unlike ContainsWorkspace, which takes an
		/// IFileNames list.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual bool IsWorkspace([In, MarshalAs(UnmanagedType.BStr)] string fileName);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IPropertySet ReadConnectionPropertiesFromFile([In, MarshalAs(UnmanagedType.BStr)] string fileName);
		/// <summary>
		/// plural chooses between the singular and plural wording of the description string.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual string get_WorkspaceDescription([In] bool plural);
		/// <summary>
		/// The extern property has only a getter, so WorkspaceType is read-only from managed code.
		/// </summary>
		public extern virtual esriWorkspaceType WorkspaceType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		/// <summary>
		/// Copy returns a bool and delivers the copied workspace name through the out parameter;
		/// Move has no such output.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual bool Copy([In, MarshalAs(UnmanagedType.Interface)] IWorkspaceName WorkspaceName, [In, MarshalAs(UnmanagedType.BStr)] string destinationFolder, [MarshalAs(UnmanagedType.Interface)] out IWorkspaceName workspaceNameCopy);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual bool Move([In, MarshalAs(UnmanagedType.Interface)] IWorkspaceName WorkspaceName, [In, MarshalAs(UnmanagedType.BStr)] string destinationFolder);
		/// <summary>
		/// These explicit implementations repeat the public members with identical signatures. A
		/// call through an IWorkspaceFactory2 reference binds here, while a call on the class type
		/// binds to the public virtual members above; both are dispatched to the same COM instance.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern IWorkspace ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.Open([In, MarshalAs(UnmanagedType.Interface)] IPropertySet ConnectionProperties, [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE"), In] int hWnd);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern IWorkspace ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.OpenFromFile([In, MarshalAs(UnmanagedType.BStr)] string fileName, [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE"), In] int hWnd);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern IWorkspaceName ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.Create([In, MarshalAs(UnmanagedType.BStr)] string parentDirectory, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.Interface)] IPropertySet ConnectionProperties, [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE"), In] int hWnd);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.ContainsWorkspace([In, MarshalAs(UnmanagedType.BStr)] string parentDirectory, [In, MarshalAs(UnmanagedType.Interface)] IFileNames fileNames);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern IWorkspaceName ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.GetWorkspaceName([In, MarshalAs(UnmanagedType.BStr)] string parentDirectory, [In, MarshalAs(UnmanagedType.Interface)] IFileNames fileNames);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern UID ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.GetClassID();
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.IsWorkspace([In, MarshalAs(UnmanagedType.BStr)] string fileName);
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern IPropertySet ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.ReadConnectionPropertiesFromFile([In, MarshalAs(UnmanagedType.BStr)] string fileName);
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern string ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.get_WorkspaceDescription([In] bool plural);
		extern esriWorkspaceType ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.WorkspaceType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.Copy([In, MarshalAs(UnmanagedType.Interface)] IWorkspaceName WorkspaceName, [In, MarshalAs(UnmanagedType.BStr)] string destinationFolder, [MarshalAs(UnmanagedType.Interface)] out IWorkspaceName workspaceNameCopy);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool ESRI.ArcGIS.Geodatabase.IWorkspaceFactory2.Move([In, MarshalAs(UnmanagedType.Interface)] IWorkspaceName WorkspaceName, [In, MarshalAs(UnmanagedType.BStr)] string destinationFolder);
		/// <summary>
		/// OpenFromString opens a workspace from a single connection string instead of a property
		/// set or a file path.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual IWorkspace OpenFromString([In, MarshalAs(UnmanagedType.BStr)] string connectStr, [ComAliasName("ESRI.ArcGIS.esriSystem.OLE_HANDLE"), In] int hWnd);
		/// <summary>
		/// riid is passed by ref as the ID of the interface being asked about; the method returns
		/// nothing to managed code.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public extern virtual void InterfaceSupportsErrorInfo([In] ref Guid riid);
	}
}

#pragma warning restore 1591
