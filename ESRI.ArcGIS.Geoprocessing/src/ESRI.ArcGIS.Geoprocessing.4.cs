using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ESRI.ArcGIS.Geoprocessing
{
    /// <summary>
    /// Describes the features in a featureset.
    /// </summary>
    [Guid("1CE6115F-A472-49A1-A228-88F601B3134E")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class GPFeatureRecordSetLayerClass : GPFeatureRecordSetLayer, ESRI.ArcGIS.Geodatabase.IGPValue, IGPFeatureRecordSetLayer, IGPLayerDescription, IGPFeatureRecordSet, IGPRecordSet, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.esriSystem.IXMLSerialize
    {
        /// <summary>
        /// Returns a reference to the IGPDataType interface for this particular geoprocessing data type.
        /// </summary>
        public virtual extern ESRI.ArcGIS.Geodatabase.IGPDataType DataType { get; }
        /// <summary>
        /// Determines if the value is empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool IsEmpty();
        /// <summary>
        /// Empties the value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Empty();
        /// <summary>
        /// Gets a text representation of the value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string GetAsText();
        /// <summary>
        /// Sets a text representation of the value.
        /// </summary>
        /// <param name="text">A parameter of type String</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage SetAsText([In, MarshalAs(UnmanagedType.BStr)] string text);
        /// <summary>
        /// Creates a renderer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IUnknown)]
        public extern virtual object GetRenderer();
        /// <summary>
        /// Clones the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();
        /// <summary>
        /// Assigns the object to an existing object.
        /// </summary>
        /// <param name="src">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
        /// <summary>
        /// Determines if the object is equal to another one.
        /// </summary>
        /// <param name="other">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        /// <summary>
        /// Determines if the underlying data is the same in another object.
        /// </summary>
        /// <param name="other">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        /// <summary>
        /// Returns the ClassID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void GetClassID(out System.Guid pClassID);
        /// <summary>
        /// Determines if the object has been modified since the last save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void IsDirty();
        /// <summary>
        /// Initializes the object from a stream.
        /// </summary>
        /// <param name="pstm">A parameter of type IStream</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
        /// <summary>
        /// Saves the object to a stream.
        /// </summary>
        /// <param name="pstm">A parameter of type IStream</param>
        /// <param name="fClearDirty">A parameter of type Int32</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
        /// <summary>
        /// Calculates the byte size for a possible save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
        /// <summary>
        /// Saves the object to XML.
        /// </summary>
        /// <param name="data">A parameter of type IXMLSerializeData</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
        /// <summary>
        /// Initializes the object from XML.
        /// </summary>
        /// <param name="data">A parameter of type IXMLSerializeData</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
    }

    /// <summary>
    /// The type of a featureset.
    /// </summary>
    [Guid("066DB363-BC31-468B-BDD1-D5E68E255041")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class GPFeatureRecordSetLayerTypeClass : GPFeatureRecordSetLayerType, IGPFeatureRecordSetLayerType, IGPFeatureRecordSetType, IGPRecordSetType, ESRI.ArcGIS.Geodatabase.IGPDataType, ESRI.ArcGIS.esriSystem.IClone
    {
        /// <summary>
        /// The short name/alias of the data type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string get_Name();
        /// <summary>
        /// The name used when the type is displayed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string get_DisplayName();
        /// <summary>
        /// The CLSID of the control associated with the data type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.esriSystem.UID get_ControlCLSID();
        /// <summary>
        /// The fully-qualified name of the data type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.esriSystem.IName get_FullName();
        /// <summary>
        /// The help file associated with the data type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string get_HelpFile();
        /// <summary>
        /// The help context for the HelpFile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public extern virtual int get_HelpContext();
        /// <summary>
        /// A metadata XML file that describes the help for this type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string get_MetadataFile();
        /// <summary>
        /// Creates a new geoprocessing value of the specified data type.
        /// </summary>
        /// <param name="text">A parameter of type String</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPValue CreateValue([In, MarshalAs(UnmanagedType.BStr)] string text);
        /// <summary>
        /// Validates a data type to see if it is compatible with this type.
        /// </summary>
        /// <param name="Type">A parameter of type IGPDataType</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateDataType([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDataType Type);
        /// <summary>
        /// Validates a value of this type against a domain list.
        /// </summary>
        /// <param name="Value">A parameter of type IGPValue</param>
        /// <param name="Domain">A parameter of type IGPDomain</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage ValidateValue([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain Domain);
        /// <summary>
        /// Clones the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();
        /// <summary>
        /// Assigns the object to an existing object.
        /// </summary>
        /// <param name="src">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
        /// <summary>
        /// Determines if the object is equal to another one.
        /// </summary>
        /// <param name="other">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        /// <summary>
        /// Determines if the underlying data is the same in another object.
        /// </summary>
        /// <param name="other">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
    }

    /// <summary>
    /// A list of valid choices for a parameter.
    /// </summary>
    [Guid("3E103003-9A7A-4CEF-9E86-2F76FC3E58FA")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class GPFieldChoiceListClass : GPFieldChoiceList, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.Geodatabase.IGPChoiceList
    {
        /// <summary>
        /// Clones the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();
        /// <summary>
        /// Assigns the object to an existing object.
        /// </summary>
        /// <param name="src">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
        /// <summary>
        /// Determines if the object is equal to another one.
        /// </summary>
        /// <param name="other">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        /// <summary>
        /// Determines if the underlying data is the same in another object.
        /// </summary>
        /// <param name="other">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        /// <summary>
        /// Saves the object to XML.
        /// </summary>
        /// <param name="data">A parameter of type IXMLSerializeData</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
        /// <summary>
        /// Initializes the object from XML.
        /// </summary>
        /// <param name="data">A parameter of type IXMLSerializeData</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
        /// <summary>
        /// Returns the ClassID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void GetClassID(out System.Guid pClassID);
        /// <summary>
        /// Determines if the object has been modified since the last save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void IsDirty();
        /// <summary>
        /// Initializes the object from a stream.
        /// </summary>
        /// <param name="pstm">A parameter of type IStream</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
        /// <summary>
        /// Saves the object to a stream.
        /// </summary>
        /// <param name="pstm">A parameter of type IStream</param>
        /// <param name="fClearDirty">A parameter of type Int32</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
        /// <summary>
        /// Calculates the byte size for a possible save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
        /// <summary>
        /// Creates a list of values from a data type.
        /// </summary>
        /// <param name="pValue">A parameter of type IArray</param>
        /// <param name="pDomain">A parameter of type IGPDomain</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPCodedValueDomain MakeChoiceList([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IArray pValue, [In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPDomain pDomain);
    }

    /// <summary>
    /// A domain for a table field.
    /// </summary>
    [Guid("D7FFAFF1-5990-4828-8263-AA93C1C0BD6A")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class GPFieldDomainClass : GPFieldDomain, ESRI.ArcGIS.esriSystem.IClone, ESRI.ArcGIS.esriSystem.IXMLSerialize, ESRI.ArcGIS.esriSystem.IPersistStream, ESRI.ArcGIS.Geodatabase.IGPDomain, IGPFieldDomain
    {
        /// <summary>
        /// Clones the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.esriSystem.IClone Clone();
        /// <summary>
        /// Assigns the object to an existing object.
        /// </summary>
        /// <param name="src">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Assign([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone src);
        /// <summary>
        /// Determines if the object is equal to another one.
        /// </summary>
        /// <param name="other">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool IsEqual([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        /// <summary>
        /// Determines if the underlying data is the same in another object.
        /// </summary>
        /// <param name="other">A parameter of type IClone</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool IsIdentical([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IClone other);
        /// <summary>
        /// Saves the object to XML.
        /// </summary>
        /// <param name="data">A parameter of type IXMLSerializeData</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Serialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
        /// <summary>
        /// Initializes the object from XML.
        /// </summary>
        /// <param name="data">A parameter of type IXMLSerializeData</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Deserialize([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IXMLSerializeData data);
        /// <summary>
        /// Returns the ClassID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void GetClassID(out System.Guid pClassID);
        /// <summary>
        /// Determines if the object has been modified since the last save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void IsDirty();
        /// <summary>
        /// Initializes the object from a stream.
        /// </summary>
        /// <param name="pstm">A parameter of type IStream</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Load([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm);
        /// <summary>
        /// Saves the object to a stream.
        /// </summary>
        /// <param name="pstm">A parameter of type IStream</param>
        /// <param name="fClearDirty">A parameter of type Int32</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Save([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.esriSystem.IStream pstm, [In] int fClearDirty);
        /// <summary>
        /// Calculates the byte size for a possible save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void GetSizeMax(out ESRI.ArcGIS.esriSystem._ULARGE_INTEGER pcbSize);
        /// <summary>
        /// Validates that a value is a member of the domain.
        /// </summary>
        /// <param name="Value">A parameter of type IGPValue</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.Geodatabase.IGPMessage MemberOf([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
        /// <summary>
        /// Adds a field type to the filter.
        /// </summary>
        /// <param name="Type">A parameter of type esriFieldType</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void AddType([In] ESRI.ArcGIS.Geodatabase.esriFieldType Type);
        /// <summary>
        /// Deletes a field type from the filter.
        /// </summary>
        /// <param name="Type">A parameter of type esriFieldType</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void DeleteType([In] ESRI.ArcGIS.Geodatabase.esriFieldType Type);
        /// <summary>
        /// Creates a list of values that match a value.
        /// </summary>
        /// <param name="pValue">A parameter of type IGPValue</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual ESRI.ArcGIS.esriSystem.IArray MakeList([In, MarshalAs(UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue pValue);
        /// <summary>
        /// Flags if the key fields should be filtered from the list.
        /// </summary>
        /// <param name="filter">A parameter of type Boolean</param>
        /// <param name="Type">A parameter of type Boolean</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void SetIndexFilter([In] bool filter, [In] bool Type);
        /// <summary>
        /// An index/identifier field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string get_KeyField([In] int Index);
        /// <summary>
        /// Adds a key index field to the filter.
        /// </summary>
        /// <param name="Name">A parameter of type String</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void AddKeyField([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// Removes a key index field.
        /// </summary>
        /// <param name="Index">A parameter of type Int32</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void RemoveKeyField([In] int Index);
        /// <summary>
        /// A field to exclude from the filter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string get_ExcludeField([In] int Index);
        /// <summary>
        /// Adds a field to exclude from the filter.
        /// </summary>
        /// <param name="Name">A parameter of type String</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void AddExcludeField([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// Removes a field.
        /// </summary>
        /// <param name="Index">A parameter of type Int32</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void RemoveExcludeField([In] int Index);
    }
}
