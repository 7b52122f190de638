using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geoprocessing;


namespace ESRI.ArcGIS.Geoprocessing
{
    /// <summary>
    /// A domain of file types that valid member values of a parameter must match.
    /// </summary>
    [ComImport]
    [Guid("3EDC8E3A-FF87-47E1-AF34-09BB4CB22DA9"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class GPFileDomainClass : GPFileDomain, IGPDomain, IXMLSerialize, IGPFileDomain, IGxFilterInfo, IClone, IPersistStream
    {
	    #region IClone Members
        /// <summary>
        /// Creates an independent copy of the current instance of GPFileDomain.
        /// </summary>
        /// <returns>
        /// An independent copy of GPFileDomain.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone(); 

        /// <summary>
        /// Assigns the input to the current instance.
        /// </summary>
        /// <param name="src">An ESRI input object. Typically, this is a GPFileDomain. </param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Assign(
            [In, MarshalAs(UnmanagedType.Interface)] IClone src); 

        /// <summary>
        /// Returns if the contents of the IClone are identical to the contents of the instance.
        /// </summary>
        /// <param name="other">An ESRI class that supports the IClone interface.</param>
        /// <returns>
        /// True/False.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual(
            [In, MarshalAs(UnmanagedType.Interface)] IClone other); 

        /// <summary>
        /// Returns if the references of the IClone are identical to the contents of the instance.
        /// </summary>
        /// <param name="other">An ESRI class that supports the IClone interface.</param>
        /// <returns>
        /// True/False.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical(
            [In, MarshalAs(UnmanagedType.Interface)] IClone other); 
        #endregion

        #region IXMLSerialize Members
        /// <summary>
        /// Stores itself in an XML format.
        /// </summary>
        /// <param name="data">An IXMLSerializeData instance used to create an XML object representing the class' data.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize(
            [In, MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data); 

        /// <summary>
        /// Initializes itself from given properties.
        /// </summary>
        /// <param name="data">An IXMLSerializeData instance that contains XML data (stores the properties of the class).</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Deserialize(
            [In, MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data); 
        #endregion

        #region IPersistStream Members
        /// <summary>
        /// Returns the class identifier (CLSID) for this object.
        /// </summary>
        /// <param name="pClassID">Receives the class identifier (CLSID) of the object.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void GetClassID(out Guid pClassID); 

        /// <summary>
        /// Checks an object for changes since it was last saved.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();

        /// <summary>
        /// Loads an object's data from a stream.
        /// </summary>
        /// <param name="pstm">A Reference to the stream from which the object is to be loaded.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Load(
            [In, MarshalAs(UnmanagedType.Interface)] IStream pstm); 

        /// <summary>
        /// Saves an object's data to a stream.
        /// </summary>
        /// <param name="pstm">A Reference to the stream into which the object is to be saved.</param>
        /// <param name="fClearDirty">Whether to reset the object's dirty flag after saving.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Save(
            [In, MarshalAs(UnmanagedType.Interface)] IStream pstm, 
            [In] int fClearDirty); 

        /// <summary>
        /// Retrieves the size of the stream.
        /// </summary>
        /// <param name="pcbSize">Receives the size of the stream.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize); 
        #endregion

        #region IGPDomain Members
        /// <summary>
        /// Determines if the input value is a member of this domain.
        /// </summary>
        /// <param name="Value">An IGPValue instance to check if it is a member of the domain.</param>
        /// <returns>
        /// An IGPMessage describing the result of the check.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage MemberOf(
            [In, MarshalAs(UnmanagedType.Interface)] IGPValue Value); 
        #endregion

        #region IGPFileDomain Members
        /// <summary>
        /// Adds the external file type to the domain.
        /// </summary>
        /// <param name="Type">The type to add to the domain.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void AddType([In, MarshalAs(UnmanagedType.BStr)] string Type);

        /// <summary>
        /// Deletes the specified file type from the file domain.
        /// </summary>
        /// <param name="Type">The type to delete from the file domain.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void DeleteType([In, MarshalAs(UnmanagedType.BStr)] string Type); 

        /// <summary>
        /// Creates an array of GPValues based on the filter value and the domain.
        /// </summary>
        /// <param name="pValue">An IGPValue.</param>
        /// <returns>
        /// An array of GPValues.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IArray MakeList(
            [In, MarshalAs(UnmanagedType.Interface)] IGPValue pValue); 
        #endregion

        #region IGxFilterInfo Members
        /// <summary>
        /// Returns an array of open data filters.
        /// </summary>
        /// <value>
        /// An array of open data filters.
        /// </value>
        public virtual extern IArray OpenGxObjectFilters { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get; }

        /// <summary>
        /// Returns an array of save data filters.
        /// </summary>
        /// <value>
        /// An array of save data filters.
        /// </value>
        public virtual extern IArray SaveGxObjectFilters { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get; } 
        #endregion
    }
}
