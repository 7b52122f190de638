using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geoprocessing;


namespace ESRI.ArcGIS.Geoprocessing
{
    /// <summary>
    /// IGPDataType interface for GPFieldMappings.
    /// </summary>
    [ComImport]
    [Guid("92AD7ED4-25DE-45BC-B460-BEE20AFF7769"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class GPFieldMappingTypeClass : GPFieldMappingType, IGPDataType, IGPFieldMappingType, IClone
    {
	    #region IGPDataType Members
        /// <summary>
        /// Returns the name of the GPFieldMappingType.
        /// </summary>
        /// <value>
        /// The GPFieldMappingType name.
        /// </value>
        public virtual extern string Name { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]get; } 

        /// <summary>
        /// Returns the display name of the GPFieldMappingType.
        /// </summary>
        /// <value>
        /// The display name.
        /// </value>
        public virtual extern string DisplayName { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]get; } 

        /// <summary>
        /// Returns the clsid of the control value.
        /// </summary>
        /// <value>
        /// A UID.
        /// </value>
        public virtual extern UID ControlCLSID { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get; } 

        /// <summary>
        /// Returns an IName reference to the GPDataType.
        /// </summary>
        /// <value>
        /// An IName reference to the GPDataType.
        /// </value>
        public virtual extern IName FullName { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get; } 

        /// <summary>
        /// Returns the filename to the help file associated with the GPFieldMappingType.
        /// </summary>
        /// <value>
        /// The help file.
        /// </value>
        public virtual extern string HelpFile { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]get; } 

        /// <summary>
        /// Returns the context ID in the help file that corresponds to the data type.
        /// </summary>
        /// <value>
        /// The help context ID.
        /// </value>
        public virtual extern int HelpContext { [MethodImpl(MethodImplOptions.InternalCall)]get; } 

        /// <summary>
        /// Returns the filename to the metadata file associated with the GPFieldMappingType.
        /// </summary>
        /// <value>
        /// The metadata filename.
        /// </value>
        public virtual extern string MetadataFile { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]get; } 

        /// <summary>
        /// Creates a value based on the gp data type.
        /// </summary>
        /// <param name="text">The text of the value.</param>
        /// <returns>
        /// An instance of an object that implements IGPValue.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPValue CreateValue(
            [In, MarshalAs(UnmanagedType.BStr)] string text); 

        /// <summary>
        /// Validates that the passed type is of the given data element type.
        /// </summary>
        /// <param name="Type">The IGPDataType to be validated.</param>
        /// <returns>
        /// An IGPMessage containing any additional information for the validation error.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage ValidateDataType(
            [In, MarshalAs(UnmanagedType.Interface)] IGPDataType Type); 

        /// <summary>
        /// Validates the value against a domain.
        /// </summary>
        /// <param name="Value">The GPValue to be validated.</param>
        /// <param name="Domain">The domain against which the value will be validated.</param>
        /// <returns>
        /// An IGPMessage containing any additional information for the validation error.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage ValidateValue(
            [In, MarshalAs(UnmanagedType.Interface)] IGPValue Value, 
            [In, MarshalAs(UnmanagedType.Interface)] IGPDomain Domain); 
        #endregion

        #region IClone Members
        /// <summary>
        /// Creates an independent copy of the current instance of GPFieldMappingType.
        /// </summary>
        /// <returns>
        /// An independent copy of GPFieldMappingType.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone(); 

        /// <summary>
        /// Assigns the input to the current instance.
        /// </summary>
        /// <param name="src">An ESRI input object. Typically, this is a GPFieldMappingType. </param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Assign(
            [In, MarshalAs(UnmanagedType.Interface)] IClone src); 

        /// <summary>
        /// Returns if the contents of the IClone are identical to the contents of the instance.
        /// </summary>
        /// <param name="other">An ESRI class that supports the IClone interface.</param>
        /// <returns>
        /// Returns true if both clones have the same contents. False if not.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual(
            [In, MarshalAs(UnmanagedType.Interface)] IClone other); 

        /// <summary>
        /// Returns if the references of the IClone are identical to the contents of the instance.
        /// </summary>
        /// <param name="other">An ESRI class that supports the IClone interface.</param>
        /// <returns>
        /// Returns true if both clones have the same references. False if not.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical(
            [In, MarshalAs(UnmanagedType.Interface)] IClone other); 
        #endregion
    }
}
