using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geoprocessing;


namespace ESRI.ArcGIS.Geoprocessing
{
    /// <summary>
    /// Represents the input fields of a field map for a geoprocessing tool with a Field Mapping or Table Mapping. This is a child of the GPFieldMapping value.
    /// </summary>
    [ComImport]
    [Guid("DECF43A7-578A-48CA-BCA2-4B11148E2009"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class GPFieldMapClass : GPFieldMap, IGPFieldMap, IXMLSerialize, IClone, IPersistStream
    {
	    #region GPFieldMap Methods

        /// <summary>
        /// Removes all input fields from the field map.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveAll();

        /// <summary>
        /// Adds an input table and input field to the field map, indicating where the field came from.
        /// </summary>
        /// <param name="Table">The input field's source table.</param>
        /// <param name="Field">The input field to map to the input table.</param>
        /// <param name="startPos">The position of the first character in the text field to copy.</param>
        /// <param name="endPos">The position of the last character in the text field to copy.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void AddInputField(
            [In, MarshalAs(UnmanagedType.Interface)] IDETable Table, 
            [In, MarshalAs(UnmanagedType.Interface)] IField Field, 
            [In] int startPos, 
            [In] int endPos);

        /// <summary>
        /// Finds the index of an input field in the collection of fields.
        /// </summary>
        /// <param name="Table">The input table that contains the field.</param>
        /// <param name="fieldName">The name of the field to find.</param>
        /// <returns>
        /// The index of the specified input field.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern int FindInputField(
            [In, MarshalAs(UnmanagedType.Interface)] IDETable Table, 
            [In, MarshalAs(UnmanagedType.BStr)] string fieldName);

        /// <summary>
        /// Removes the specified input field.
        /// </summary>
        /// <param name="Index">The index of the input field.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveField([In] int Index);

        /// <summary>
        /// Gets the input field based on the index of the field.
        /// </summary>
        /// <param name="Index">The index of the field.</param>
        /// <returns>
        /// The input field.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IField GetField([In] int Index);

        /// <summary>
        /// Returns the input table of an input field, based on the index of the input field.
        /// </summary>
        /// <param name="Index">The index of the input field, to return the input table of.</param>
        /// <returns>
        /// The input table of the field.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IDETable GetTable([In] int Index);

        /// <summary>
        /// Gets the positions of the first and last characters that are mapped.
        /// </summary>
        /// <param name="Index">The index of the field to get positions for.</param>
        /// <param name="start">The position of the first character in the text field to copy.</param>
        /// <param name="end">The position of the last character in the text field to copy.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void GetTextPos(
            [In] int Index, 
            out int start, 
            out int end);

        /// <summary>
        /// Sets the positions of the first and last characters that are mapped.
        /// </summary>
        /// <param name="Index">The index of the field to set positions for.</param>
        /// <param name="start">The position of the first character in the text field to copy.</param>
        /// <param name="end">The position of the last character in the text field to copy.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void SetTextPos(
            [In] int Index, 
            [In] int start, 
            [In] int end);

	    #endregion

	    #region IClone Methods

        /// <summary>
        /// Create an independent copy of the current instance of the GPFieldMap.
        /// </summary>
        /// <returns>
        /// An independent copy of the field map.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone(); 
        #endregion

        #region IClone Members
        /// <summary>
        /// Assigns the input to the current instance.
        /// </summary>
        /// <param name="src">An ESRI input object. Typically, this is a GPFieldMap.</param>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern void Assign(
            [In, MarshalAs(UnmanagedType.Interface)] IClone src); 

        
        /// <summary>
        /// Returns a Boolean value determined by the result of comparing two GPFieldMaps.
        /// </summary>
        /// <param name="other">An ESRI class that supports the IClone interface.</param>
        /// <returns>
        /// A Boolean value determined by the result of comparing two GPFieldMaps.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual(
            [In, MarshalAs(UnmanagedType.Interface)] IClone other); 

        
        /// <summary>
        /// Returns a Boolean value determined by the result of comparing two GPFieldMaps.
        /// </summary>
        /// <param name="other">An ESRI class that supports the IClone interface.</param>
        /// <returns>
        /// A Boolean value determined by the result of comparing two GPFieldMaps.
        /// </returns>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical(
            [In, MarshalAs(UnmanagedType.Interface)] IClone other); 
        #endregion

        #region IXMLSerialize Members
        /// <summary>
        /// Stores itself in an XML format.
        /// </summary>
        /// <param name="data">The IXMLSerializeData to be filled.</param>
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
        /// Returns the clsid for this object.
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
    }
}
