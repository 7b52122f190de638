/*
 * Declares a COM-imported, creatable data type class whose methods have no managed body: each
 * extern InternalCall member forwards to the native COM object that the class Guid identifies, so
 * all behaviour lives in that native code. The class offers naming and help properties, filters
 * used when browsing for data, validation of a data type and of a value, creation of a value from
 * text, and cloning. Validation results come back as an IGPMessage rather than as an exception or
 * a bool. Strings cross as BSTRs and objects as interface pointers, so the managed side needs no
 * marshaling code.
 */
namespace ESRI.ArcGIS.Geoprocessing
{
    using ESRI.ArcGIS.esriSystem;
    using ESRI.ArcGIS.Geodatabase;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;

    /// <summary>
    /// ClassInterfaceType.None means no class interface is generated, so these members are reached
    /// through the listed interfaces; FCanCreate marks the coclass as creatable, so new on this
    /// class activates the COM object by its Guid.
    /// </summary>
    [ComImport, Guid("BEB0C568-681A-49B7-A104-99CF284501F4"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class GPTableViewTypeClass : GPTableViewType, IGPTableViewType, IGxFilterInfo, IGPDataType, IClone
    {
        /// <summary>
        /// Returns the filters as an IArray; the save filters come from a separate getter further
        /// down.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IArray get_OpenGxObjectFilters();
        /// <summary>
        /// The outcome is an IGPMessage, so a caller learns whether the candidate type is
        /// acceptable by inspecting the returned message.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage ValidateDataType([MarshalAs(UnmanagedType.Interface), In] IGPDataType Type);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IArray get_SaveGxObjectFilters();
        /// <summary>
        /// Checks a value against this type and the given domain, again reporting through the
        /// returned IGPMessage instead of a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage ValidateValue([MarshalAs(UnmanagedType.Interface), In] IGPValue Value, [MarshalAs(UnmanagedType.Interface), In] IGPDomain Domain);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayName();
        /// <summary>
        /// The copy comes back typed as IClone, so the caller casts it to the interface it needs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern UID get_ControlCLSID();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IName get_FullName();
        /// <summary>
        /// Copies state from src into this existing instance, whereas Clone returns a separate
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([MarshalAs(UnmanagedType.Interface), In] IClone src);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_HelpFile();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([MarshalAs(UnmanagedType.Interface), In] IClone other);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([MarshalAs(UnmanagedType.Interface), In] IClone other);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_HelpContext();
        /// <summary>
        /// Builds a value from its text form; the string is marshaled as a BSTR, so a managed null
        /// arrives as a null BSTR on the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPValue CreateValue([MarshalAs(UnmanagedType.BStr), In] string text);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_MetadataFile();
    }
}
