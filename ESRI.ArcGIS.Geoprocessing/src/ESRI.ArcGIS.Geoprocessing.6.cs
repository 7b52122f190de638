using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{
    /// <summary>
    /// Coclass GPMeasureFieldsDomainClass
    /// </summary>
    [Guid("C06E2425-30D9-4C9D-8CD3-7FE243B3AFCB")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class GPMeasureFieldsDomainClass : GPMeasureFieldsDomain, IClone, IXMLSerialize, IPersistStream, IGPDomain, IGPFieldDomain, IGPMeasureFieldsDomain
    {
        //
        // Summary:
        //     Creates a new deep copy of an existing object.
        //
        // Returns:
        //     An IClone pointer to the new object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();
        //
        // Summary:
        //     Copies the internal state of another identical object to the current object.
        //
        // Remarks:
        //     The current object is entirely initialized by the properties of the source object.
        //     The two objects will then be structurally identical. However, they will still
        //     return a value of False when compared using IClone.IsEqual due to, for example,
        //     different storage locations in memory as opposed to values stored. The source
        //     object must be of the same class type as the receiving object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([In][MarshalAs(UnmanagedType.Interface)] IClone src);
        //
        // Summary:
        //     Indicates if two objects are equivalent based upon a deep comparison of their
        //     properties.
        //
        // Returns:
        //     True if the objects pass the deep equality test, False if not.
        //
        // Remarks:
        //     This method performs a deep comparison of two objects to determine if the values
        //     of their respective properties are the same after the objects are cast to the
        //     same interface type. This is referred to as a deep comparison to distinguish
        //     it from instances of the IClone interface (where this method is implemented),
        //     which can also be compared using the & equality operator. To determine if the
        //     objects pass this test, this method traverses the items in the first object's
        //     class containership hierarchy, comparing the value of each attribute with the
        //     value of the respective attribute in the second object. If a containership hierarchy
        //     is more than two levels deep, the algorithm used is the same as the one described
        //     using the A-to-D hierarchy case above. Note that the two objects being compared
        //     must support the same interface. If you wish to know whether or not a given
        //     attribute is compared, you should refer to the documentation for the object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([In][MarshalAs(UnmanagedType.Interface)] IClone other);
        //
        // Summary:
        //     Internal use only.
        //
        // Parameters:
        //   other:
        //     The other.
        //
        // Returns:
        //     True or False.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([In][MarshalAs(UnmanagedType.Interface)] IClone other);
        //
        // Summary:
        //     Saves the current state of this instance to a Stream.
        //
        // Parameters:
        //   data:
        //     The data.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);
        //
        // Summary:
        //     Restores the state from the Stream and assigns it to this instance.
        //
        // Parameters:
        //   data:
        //     The data.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deserialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);
        //
        // Summary:
        //     Retrieves the class identifier (CLSID) of an object.
        //
        // Parameters:
        //   pClassID:
        //     Pointer to the CLSID.
        //
        // Returns:
        //     If the method succeeds, it returns S_OK. If it fails, it returns an error value.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetClassID(out Guid pClassID);
        //
        // Summary:
        //     Checks an object for changes since the last save operation.
        //
        // Returns:
        //     This method returns S_OK if the object has changed since it was last saved; otherwise,
        //     it returns S_FALSE.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();
        //
        // Summary:
        //     Initializes an object from the passed stream, where the object attributes are
        //     contained. The Load method calls the appropriate Read methods on the stream object
        //     passed in.
        //
        // Parameters:
        //   pstm:
        //     Pointer to the stream from which the object should be loaded.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In][MarshalAs(UnmanagedType.Interface)] IStream pstm);
        //
        // Summary:
        //     Saves an object to the specified stream.
        //
        // Parameters:
        //   pstm:
        //     Pointer to the stream into which the object is to be saved.
        //
        //   fClearDirty:
        //     Determines whether to clear the modified flag after the save completes.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save([In][MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);
        //
        // Summary:
        //     Retrieves the size in bytes of the stream needed to save the object.
        //
        // Parameters:
        //   pcbSize:
        //     A ULARGE_INTEGER (64-bit unsigned integer) value indicating the size, in bytes,
        //     of the stream needed to save this object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
        //
        // Summary:
        //     Finds if a value is a member of a domain.
        //
        // Parameters:
        //   Value:
        //     The IGPValue to check.
        //
        // Returns:
        //     An IGPMessage if the value is not a member of the domain.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage MemberOf([In][MarshalAs(UnmanagedType.Interface)] IGPValue Value);
        //
        // Summary:
        //     This method to be used to add field types to the domain.
        //
        // Parameters:
        //   Type:
        //     The esriFieldType for this domain to restrict to.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddType([In] esriFieldType Type);
        //
        // Summary:
        //     Removes the specified type from the list of allowed types.
        //
        // Parameters:
        //   Type:
        //     The esriFieldType to remove.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DeleteType([In] esriFieldType Type);
        //
        // Summary:
        //     Creates an array of domain items from the provided IGPValue.
        //
        // Parameters:
        //   pValue:
        //     The IGPValue to convert to an array.
        //
        // Returns:
        //     An IArray object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IArray MakeList([In][MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
        //
        // Summary:
        //     This method is used to apply the index filtering rules to a provided environment.
        //
        // Parameters:
        //   filter:
        //     The boolean to limit the displayed to Fields with indexes.
        //
        // Remarks:
        //     The SetIndexFilter method is used to apply field filtering rules to a provided
        //     environment.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetIndexFilter([In] bool filter, [In] bool Type);
        //
        // Summary:
        //     Information on the KeyFields.
        //
        // Parameters:
        //   Index:
        //     The index of key field to return.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_KeyField([In] int Index);
        //
        // Summary:
        //     The method to add a Field name as a key for a domain.
        //
        // Parameters:
        //   Name:
        //     The name of the field to add as a key.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddKeyField([In][MarshalAs(UnmanagedType.BStr)] string Name);
        //
        // Summary:
        //     The method to remove a key field.
        //
        // Parameters:
        //   Index:
        //     The key index to remove.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveKeyField([In] int Index);
        //
        // Summary:
        //     Information on the ExcludeFields.
        //
        // Parameters:
        //   Index:
        //     The index of exclude field to return.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ExcludeField([In] int Index);
        //
        // Summary:
        //     The method to add an exclude field to a domain.
        //
        // Parameters:
        //   Name:
        //     The name of the field to exclude.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddExcludeField([In][MarshalAs(UnmanagedType.BStr)] string Name);
        //
        // Summary:
        //     The method to remove an exclude field.
        //
        // Parameters:
        //   Index:
        //     The exclude index to remove.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveExcludeField([In] int Index);
    }
    /// <summary>
    /// Coclass GPMultiValueClass
    /// </summary>
    [Guid("6A34BC94-06B2-481B-B104-6663C4A344EF")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class GPMultiValueClass : GPMultiValue, IGPValue, IGPMultiValue, IGPValueTable, IClone, IXMLSerialize, IPersistStream, IGPValueExpression
    {
        //
        // Summary:
        //     Defines the IGPDataType interface that represents the system's data types processed
        //     by the geoprocessing (GP) framework.
        public virtual extern IGPDataType DataType { get; }
        //
        // Summary:
        //     Indicates if the GPMultiValue is empty.
        //
        // Returns:
        //     True or False.
        //
        // Remarks:
        //     The IsEmpty property is used to determine if the IGPMultiValue does not have
        //     any valid values.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEmpty();
        //
        // Summary:
        //     Empties the GPMultiValue object so that it does not contain any valid values.
        //
        // Remarks:
        //     The Empty method is used to invalidate the items of a GPMultiValue object. This
        //     is useful for situations in which you are modifying an existing object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Empty();
        //
        // Summary:
        //     Returns a text representation of this value.
        //
        // Returns:
        //     A text representation of the current value.
        //
        // Remarks:
        //     s the value returned by the GetAsText method is used by native objects(such as
        //     geoprocessing system tools [GPSystemTools],geoprocessing tools, geoprocessing
        //     tool validation added methods [GPParameterEdit], and geoprocessing property pages
        //     [GPParameterEdits]) to retrieve a literal,editable value.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAsText();
        //
        // Summary:
        //     Constructs the value from the native text representation of a value.
        //
        // Parameters:
        //   text:
        //     The text representation of a value.
        //
        // Returns:
        //     An IGPMessage object if the value is not valid.
        //
        // Remarks:
        //     The value formally set by the SetAsText method must first be successfully set
        //     before the GetAsText method will return a valid result.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage SetAsText([In][MarshalAs(UnmanagedType.BStr)] string text);
        //
        // Summary:
        //     Methods to support the convenience collections.
        //
        // Parameters:
        //   Value:
        //     The IGPValue to add.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddValue([In][MarshalAs(UnmanagedType.Interface)] IGPValue Value);
        //
        // Summary:
        //     Inserts an item at a specified index.
        //
        // Parameters:
        //   Index:
        //     Index where the value will be inserted.
        //
        //   Value:
        //     Value to add.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Insert([In] int Index, [In][MarshalAs(UnmanagedType.Interface)] IGPValue Value);
        //
        // Summary:
        //     Removes an item from the GPMultiValue Value.
        //
        // Parameters:
        //   Value:
        //     The IGPValue containing the value to remove.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveValue([In][MarshalAs(UnmanagedType.Interface)] IGPValue Value);
        //
        // Summary:
        //     This method removes an item by index from the GPMultiValue.
        //
        // Parameters:
        //   Index:
        //     Zero Based Index of the value to remove.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Remove([In] int Index);
        //
        // Summary:
        //     Replaces a value with another value.
        //
        // Parameters:
        //   Index:
        //     Index of the value to replace.
        //
        //   Value:
        //     Value to replace with.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Replace([In] int Index, [In][MarshalAs(UnmanagedType.Interface)] IGPValue Value);
        //
        // Summary:
        //     The AddDataType method is used to add the supported data types to a table.
        //
        // Parameters:
        //   pDataType:
        //     IGPDataType that is added to the list of supported data types.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddDataType([In][MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType);
        //
        // Summary:
        //     The RemoveDataType method is used to remove a supported data type from the list
        //     of supported data types.
        //
        // Parameters:
        //   Index:
        //     Zero-based index based on the collection of the supported data type.
        //
        // Remarks:
        //     Use the IGPValueTable.DataTypeCount property to obtain a count of the supported
        //     data types.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveDataType([In] int Index);
        //
        // Summary:
        //     Gets a specified value by row and column.
        //
        // Parameters:
        //   row:
        //     Zero Based Row Index.
        //
        //   col:
        //     Zero Based Col Index.
        //
        // Returns:
        //     An IGPValue that represents the value.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPValue GetValue([In] int row, [In] int col);
        //
        // Summary:
        //     Sets a value based the the specified row and column.
        //
        // Parameters:
        //   row:
        //     Zero Based Row Index.
        //
        //   col:
        //     Zero Based Col Index.
        //
        //   ppValue:
        //     The IGPValue object contained in the row and column of the table.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetValue([In] int row, [In] int col, [In][MarshalAs(UnmanagedType.Interface)] IGPValue ppValue);
        //
        // Summary:
        //     This method adds a record to the GPMultiValue.
        //
        // Parameters:
        //   pValues:
        //     Array of GPValues(in the correct order) representing a Mulivalue Record.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddRecord([In][MarshalAs(UnmanagedType.Interface)] IArray pValues);
        //
        // Summary:
        //     This method is used to insert a record into the GPMultiValue object at the specified
        //     index.
        //
        // Parameters:
        //   Index:
        //     The zero-based index based on the collection of the provided varaible.
        //
        //   pValues:
        //     Array of GPValues(in the correct order) representing a Mulivalue Record.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void InsertRecord([In] int Index, [In][MarshalAs(UnmanagedType.Interface)] IArray pValues);
        //
        // Summary:
        //     This method is used to replace a record in the GPMultiValue object at the specified
        //     index.
        //
        // Parameters:
        //   Index:
        //     Zero-based index based on the collection of the provided varaible.
        //
        //   pValues:
        //     IArray object that contains the values.
        //
        // Remarks:
        //     The ReplaceRecord method is used to replace the records included in the
        //     Multivalue object with another record.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ReplaceRecord([In] int Index, [In][MarshalAs(UnmanagedType.Interface)] IArray pValues);
        //
        // Summary:
        //     The RemoveRecord method is used to remove a record from the GPMultiValue object.
        //
        // Parameters:
        //   Index:
        //     The zero-based index based on the collection of the provided variable.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveRecord([In] int Index);
        //
        // Summary:
        //     The GetRecord method gets the record from a specific index or the array of GPValues.
        //
        // Parameters:
        //   Index:
        //     Zero-based index based on the collection of the provided variable.
        //
        // Returns:
        //     A Record from a specific index or the array of GPValues.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IArray GetRecord([In] int Index);
        //
        // Summary:
        //     Removes an item from the GPMultiValue value.
        //
        // Parameters:
        //   pValue:
        //     The IGPValue containing the value to remove.
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IGPValueTable.RemoveValue([In][MarshalAs(UnmanagedType.Interface)] IGPValue pValue);
        //
        // Summary:
        //     Creates a new deep copy of an existing object.
        //
        // Returns:
        //     An IClone pointer to the new object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();
        //
        // Summary:
        //     Copies the internal state of another identical object to the current object.
        //
        // Remarks:
        //     The current object is entirely initialized by the properties of the source object.
        //     The two objects will then be structurally identical. However, they will still
        //     return a value of False when compared using IClone.IsEqual due to, for example,
        //     different storage locations in memory as opposed to values stored. The source
        //     object must be of the same class type as the receiving object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([In][MarshalAs(UnmanagedType.Interface)] IClone src);
        //
        // Summary:
        //     Indicates if two objects are equivalent based upon a deep comparison of their
        //     properties.
        //
        // Returns:
        //     True if the objects pass the deep equality test, False if not.
        //
        // Remarks:
        //     This method performs a deep comparison of two objects to determine if the values
        //     of their respective properties are the same after the objects are cast to the
        //     same interface type. This is referred to as a deep comparison to distinguish
        //     it from instances of the IClone interface (where this method is implemented),
        //     which can also be compared using the & equality operator. To determine if the
        //     objects pass this test, this method traverses the items in the first object's
        //     class containership hierarchy, comparing the value of each attribute with the
        //     value of the respective attribute in the second object. If a containership hierarchy
        //     is more than two levels deep, the algorithm used is the same as the one described
        //     using the A-to-D hierarchy case above. Note that the two objects being compared
        //     must support the same interface. If you wish to know whether or not a given
        //     attribute is compared, you should refer to the documentation for the object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([In][MarshalAs(UnmanagedType.Interface)] IClone other);
        //
        // Summary:
        //     Internal use only.
        //
        // Parameters:
        //   other:
        //     The other.
        //
        // Returns:
        //     True or False.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([In][MarshalAs(UnmanagedType.Interface)] IClone other);
        //
        // Summary:
        //     Saves the current state of this instance to a Stream.
        //
        // Parameters:
        //   data:
        //     The data.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);
        //
        // Summary:
        //     Restores the state from the Stream and assigns it to this instance.
        //
        // Parameters:
        //   data:
        //     The data.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Deserialize([In][MarshalAs(UnmanagedType.Interface)] IXMLSerializeData data);
        //
        // Summary:
        //     Retrieves the class identifier (CLSID) of an object.
        //
        // Parameters:
        //   pClassID:
        //     Pointer to the CLSID.
        //
        // Returns:
        //     If the method succeeds, it returns S_OK. If it fails, it returns an error value.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetClassID(out Guid pClassID);
        //
        // Summary:
        //     Checks an object for changes since the last save operation.
        //
        // Returns:
        //     This method returns S_OK if the object has changed since it was last saved; otherwise,
        //     it returns S_FALSE.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void IsDirty();
        //
        // Summary:
        //     Initializes an object from the passed stream, where the object attributes are
        //     contained. The Load method calls the appropriate Read methods on the stream object
        //     passed in.
        //
        // Parameters:
        //   pstm:
        //     Pointer to the stream from which the object should be loaded.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In][MarshalAs(UnmanagedType.Interface)] IStream pstm);
        //
        // Summary:
        //     Saves an object to the specified stream.
        //
        // Parameters:
        //   pstm:
        //     Pointer to the stream into which the object is to be saved.
        //
        //   fClearDirty:
        //     Determines whether to clear the modified flag after the save completes.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save([In][MarshalAs(UnmanagedType.Interface)] IStream pstm, [In] int fClearDirty);
        //
        // Summary:
        //     Retrieves the size in bytes of the stream needed to save the object.
        //
        // Parameters:
        //   pcbSize:
        //     A ULARGE_INTEGER (64-bit unsigned integer) value indicating the size, in bytes,
        //     of the stream needed to save this object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetSizeMax(out _ULARGE_INTEGER pcbSize);
        //
        // Summary:
        //     The ResolveValue method is used to resolve any variable names embedded in the
        //     value and returns a resolved GPMultiValue.
        //
        // Parameters:
        //   pVariableManager:
        //     IGPVariableManager object that resolves.
        //
        // Returns:
        //     This method returns a resolved GPMultivalue Value.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPValue ResolveValue([In][MarshalAs(UnmanagedType.Interface)] IGPVariableManager pVariableManager);
        //
        // Summary:
        //     The GetVariableNames method is used to get a list of all the variables referenced
        //     within the IGPValue.
        //
        // Returns:
        //     List of IStringArray variables referenced within the IGPValue.
        //
        // Remarks:
        //     Use the IGPVariableManager.ResolveValue method to assign each variable a GPValue.
        //     Use the IGPValueExpression::ResolveValue function to resolve variable names with
        //     IGPVariableManager. GetAsText() can then be used to produce a text value that
        //     represents the value with values substituted for variables names(based on the
        //     IGPVariableManager).
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IStringArray GetVariableNames();
        //
        // Summary:
        //     This method returns the text value with each variable expression is replaced
        //     with its value from a GP variable manager.
        //
        // Parameters:
        //   pVariableManager:
        //     IGPVariableManager that contains a list of variables.
        //
        // Returns:
        //     This method returns the text value with each variable expression that has been
        //     replaced with it's value from the GP variable manager.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAsText([In][MarshalAs(UnmanagedType.Interface)] IGPVariableManager pVariableManager);
    }
    /// <summary>
    /// Coclass GPMultiValueTypeClass
    /// </summary>
    [Guid("E798AAA9-F35B-48A1-8380-83165F8B1CB8")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class GPMultiValueTypeClass : GPMultiValueType, IGPDataType, IGPMultiValueType, IGPValueTableType, IClone
    {
        //
        // Summary:
        //     Describes the IGPValue object's datatype.
        //
        // Returns:
        //     The datatype.
        //
        // Remarks:
        //     Name and type are synonymous. Within geoprocessing, the Name property is used.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern string get_Name();
        //
        // Summary:
        //     Defines a display name for the data type in a geodatabase.
        //
        // Remarks:
        //     This property defines a display name for the data type.  The value of this property
        //     is not stored with the object, rather it is derived from the geoprocessing Name
        //     of the object and the active locale.  This value can be customized by exposing
        //     the name and localization to a message file in the Messages folder of the
        //     installation directory.  When this file is placed in Messages, the registration
        //     for the GPDataType member within the esriGeoprocessing.olb can be customized
        //     per locale as well as the name for this object.  Within server properties the
        //     value of this property is stored within the server support data.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern string get_DisplayName();
        //
        // Summary:
        //     Returns a UID representing the control that belongs with the type for display
        //     on dialogs.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern UID get_ControlCLSID();
        //
        // Summary:
        //     Defines the name of the GPDataType.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern IName get_FullName();
        //
        // Summary:
        //     Defines the help file (.chm) that is to be associated with this object (if any).
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern string get_HelpFile();
        //
        // Summary:
        //     Defines the help file topic (.htm within the .chm) defined by HelpFile.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_HelpContext();
        //
        // Summary:
        //     Defines an .htm file path relative to the installed directory. This property is
        //     also referenced by the GeoprocessingDescription object MetadataFile property.
        //
        // Remarks:
        //     The property references the default resource provider for the product in
        //     use.  Usually it is a file path to an .htm file relative to the currently installed
        //     directory(e.g. $(ArcMapInstall)\Documentation\EN\metadata\Geoprocess\z00000000001.htm).
        //     However, it could be an SDE path or any other ObjectName recognized file path.
        //     In ArcGIS 9.2, it is possible to provide a weblink in order to customize where
        //     the user goes to find supporting object documentation.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern string get_MetadataFile();
        //
        // Summary:
        //     Creates a value based on the dataype.
        //
        // Parameters:
        //   text:
        //     IGPMultiValue Text value.
        //
        // Returns:
        //     IGPValue.
        //
        // Remarks:
        //     This method returns a value based on the data type with the value specified in
        //     the textual representation of a Value object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPValue CreateValue([In][MarshalAs(UnmanagedType.BStr)] string text);
        //
        // Summary:
        //     Indicates  whether the data types match.
        //
        // Parameters:
        //   Type:
        //     Interface type that is being tested.
        //
        // Returns:
        //     IGPMessage object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage ValidateDataType([In][MarshalAs(UnmanagedType.Interface)] IGPDataType Type);
        //
        // Summary:
        //     Indicates  whether the values match.
        //
        // Parameters:
        //   Value:
        //     The value being tested.
        //
        //   Domain:
        //     The IGPDomain object that the value is being tested against.
        //
        // Returns:
        //     An IGPMessage if the value is not valid; otherwise, a Nothing value is returned.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage ValidateValue([In][MarshalAs(UnmanagedType.Interface)] IGPValue Value, [In][MarshalAs(UnmanagedType.Interface)] IGPDomain Domain);
        //
        // Summary:
        //     The Width index property is used to obtain information about the contents of
        //     the data type at the specified index.
        //
        // Parameters:
        //   Index:
        //     Zero-based index based on the collection of the supported data type.
        //
        // Remarks:
        //     Use the GPMultiValueType.DataTypeCount property to get a count of the multivalue
        //     types.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_Width([In] int Index);
        //
        // Summary:
        //     The DisplayName method is used to obtain information about the contents of the
        //     data type at the specified index.
        //
        // Parameters:
        //   Index:
        //     Zero Based Index of the Multivalue.
        //
        // Returns:
        //     Name of the data type definition of interest.
        //
        // Remarks:
        //     Use the GPMultiValueType.DataTypeCount property to obtain a count of the multivalue
        //     types.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern string get_DisplayName([In] int Index);
        //
        // Summary:
        //     The AddDataType method is used to add the supported data types to a table.
        //
        // Parameters:
        //   pDataType:
        //     IGPDataType being added to the list of supported data types.
        //
        //   DisplayName:
        //     Name of the data type definition of interest.
        //
        //   Width:
        //     Width of data.
        //
        //   CLSID:
        //     UID of the CLSID.
        //
        // Remarks:
        //     Use the GPMultiValueType.DataTypeCount property to obtain a count of the supported
        //     data types.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddDataType([In][MarshalAs(UnmanagedType.Interface)] IGPDataType pDataType, [In][MarshalAs(UnmanagedType.BStr)] string DisplayName, [In] int Width, [In][MarshalAs(UnmanagedType.Interface)] UID CLSID);
        //
        // Summary:
        //     The RemoveDataType method is used to remove a supported data type from the list
        //     of supported data types.
        //
        // Parameters:
        //   Index:
        //     Zero-based index based on the collection of the supported data type.
        //
        // Remarks:
        //     Use the GPMultiValueType.DataTypeCount property to obtain a count of the supported
        //     data types.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveDataType([In] int Index);
        //
        // Summary:
        //     The ControlCLSID of at corresponding at the index.
        //
        // Parameters:
        //   Index:
        //     Zero-based index based on the collection of the supported data type.
        //
        // Returns:
        //     The CLSID as UID returned.
        //
        // Remarks:
        //     Use the GPMultiValueType.DataTypeCount property to obtain a count of the supported
        //     data types.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern UID get_ControlCLSID([In] int Index);
        //
        // Summary:
        //     Creates a new deep copy of an existing object.
        //
        // Returns:
        //     An IClone pointer to the new object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();
        //
        // Summary:
        //     Copies the internal state of another identical object to the current object.
        //
        // Remarks:
        //     The current object is entirely initialized by the properties of the source object.
        //     The two objects will then be structurally identical. However, they will still
        //     return a value of False when compared using IClone.IsEqual due to, for example,
        //     different storage locations in memory as opposed to values stored. The source
        //     object must be of the same class type as the receiving object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Assign([In][MarshalAs(UnmanagedType.Interface)] IClone src);
        //
        // Summary:
        //     Indicates if two objects are equivalent based upon a deep comparison of their
        //     properties.
        //
        // Returns:
        //     True if the objects pass the deep equality test, False if not.
        //
        // Remarks:
        //     This method performs a deep comparison of two objects to determine if the values
        //     of their respective properties are the same after the objects are cast to the
        //     same interface type. This is referred to as a deep comparison to distinguish
        //     it from instances of the IClone interface (where this method is implemented),
        //     which can also be compared using the & equality operator. To determine if the
        //     objects pass this test, this method traverses the items in the first object's
        //     class containership hierarchy, comparing the value of each attribute with the
        //     value of the respective attribute in the second object. If a containership hierarchy
        //     is more than two levels deep, the algorithm used is the same as the one described
        //     using the A-to-D hierarchy case above. Note that the two objects being compared
        //     must support the same interface. If you wish to know whether or not a given
        //     attribute is compared, you should refer to the documentation for the object.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsEqual([In][MarshalAs(UnmanagedType.Interface)] IClone other);
        //
        // Summary:
        //     Internal use only.
        //
        // Parameters:
        //   other:
        //     The other.
        //
        // Returns:
        //     True or False.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsIdentical([In][MarshalAs(UnmanagedType.Interface)] IClone other);
    }
}
