using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geoprocessing;


namespace ESRI.ArcGIS.Geoprocessing
{
    /// <summary>
    /// Represents the Field Mapping or Table Mapping options for a geoprocessing tool.
    /// </summary>
    [ComImport]
    [Guid("D9272DB9-F03C-4484-8FD2-8A5047B2CBB6"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class GPFieldMappingClass : GPFieldMapping, IGPValue, IGPFieldMapping, IXMLSerialize, IClone, IPersistStream
    { 
        #region IGPValue Members
        /// <summary>
        /// Returns the GPDataType describing the IGPValue.
        /// </summary>
        /// <value>
        /// The GPDataType describing the IGPValue.
        /// </value>
        public virtual extern IGPDataType DataType { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get; } 

        /// <summary>
        /// Returns if the GPFieldMapping value contains GPFieldMaps.
        /// </summary>
        /// <returns>
        /// True if the GPFieldMapping is empty; False if not.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEmpty(); 

        /// <summary>
        /// Empties the GPFieldMapping's contents.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Empty(); 

        /// <summary>
        /// Returns an as-text value of the GPFieldMapping.
        /// </summary>
        /// <returns>
        /// A string that represents this GPFieldMapping instance.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAsText(); 

        /// <summary>
        /// Converts the input text to be internally represented by the GPFieldMapping.
        /// </summary>
        /// <param name="text">The text.</param>
        /// <returns>
        /// An IGPMessage describing the result of the conversion.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage SetAsText(
            [In, MarshalAs(UnmanagedType.BStr)] string text); 
        #endregion

	    #region GPFieldMapping Methods

        /// <summary>
        /// Initializes the field mapping with the given array of DE tables and a workspace.
        /// </summary>
        /// <param name="DETables">An array of data element (DE) tables.</param>
        /// <param name="Workspace">The workspace.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Initialize(
            [In, MarshalAs(UnmanagedType.Interface)] IArray DETables, 
            [In, MarshalAs(UnmanagedType.Interface)] IWorkspace Workspace);

        /// <summary>
        /// Removes all field maps (GPFieldMaps) in the field mapping.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveAll();

        /// <summary>
        /// Returns the field map (GPFieldMap) value.
        /// </summary>
        /// <param name="Index">The index of the GPFieldMap.</param>
        /// <returns>
        /// The GPFieldMap.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPFieldMap GetFieldMap([In] int Index); 

        /// <summary>
        /// Replaces an existing field map (GPFieldMap) with the specified index.
        /// </summary>
        /// <param name="Index">The index of the field map.</param>
        /// <param name="FieldMap">The new GPFieldMap.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void ReplaceFieldMap(
            [In] int Index, 
            [In, MarshalAs(UnmanagedType.Interface)] IGPFieldMap FieldMap); 

        /// <summary>
        /// Adds a new field map (GPFieldMap) to the GPFieldMapping collection of GPFieldMaps.
        /// </summary>
        /// <param name="FieldMap">The FieldMap.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void AddFieldMap(
            [In, MarshalAs(UnmanagedType.Interface)] IGPFieldMap FieldMap); 

        /// <summary>
        /// Finds the index of a field map (GPFieldMap) by its field name.
        /// </summary>
        /// <param name="fieldName">The name of the field map.</param>
        /// <returns>
        /// The index of the found field map.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern int FindFieldMap(
            [In, MarshalAs(UnmanagedType.BStr)] string fieldName); 

        /// <summary>
        /// Removes a field map (GPFieldMap) from the GPFieldMapping.
        /// </summary>
        /// <param name="Index">The index of field map to remove.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveFieldMap([In] int Index); 
        #endregion

	    #region IClone Methods
        /// <summary>
        /// Creates an independent copy of the current instance of the GPFieldMapping.
        /// </summary>
        /// <returns>
        /// An independent copy of the field mapping.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone(); 
        #endregion

        #region IClone Members
        /// <summary>
        /// Assigns the input to the current instance.
        /// </summary>
        /// <param name="src">An ESRI input object. Typically, this is a FieldMapping.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Assign(
            [In, MarshalAs(UnmanagedType.Interface)] IClone src); 

        /// <summary>
        /// Returns a Boolean value determined by the result of comparing two GPFieldMappings.
        /// </summary>
        /// <param name="other">An ESRI class that supports the IClone interface.</param>
        /// <returns>
        /// A Boolean value determined by the result of comparing two GPFieldMappings.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual(
            [In, MarshalAs(UnmanagedType.Interface)] IClone other); 

        /// <summary>
        /// Returns a Boolean value determined by the result of comparing two GPFieldMappings.
        /// </summary>
        /// <param name="other">An ESRI class that supports the IClone interface.</param>
        /// <returns>
        /// A Boolean value determined by the result of comparing two GPFieldMappings.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical(
            [In, MarshalAs(UnmanagedType.Interface)] IClone other); 
        #endregion

        #region IXMLSerialize Members
        /// <summary>
        /// Stores itself in an XML format.
        /// </summary>
        /// <param name="data">An IXMLSerializeData instance.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize(
            [In, MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data); 

        /// <summary>
        /// Initializes itself from given properties.
        /// </summary>
        /// <param name="data">An IXMLSerializeData instance.</param>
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
        /// <param name="pstm">A Reference to the stream from which the object is to be loaded</param>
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
    }
}
