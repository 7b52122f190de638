#pragma warning disable 1591

namespace ESRI.ArcGIS.Geoprocessing {
    
    
    /// <summary>
    /// Interface IGPMultiValue
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("F38C53BD-E600-463C-8440-00EB607F526F")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    public interface IGPMultiValue {
        
        /// <summary>
        /// IGPMultiValue is IUnknown-based (InterfaceType 1) with TypeLibType 256, the
        /// OLE-automation flag, so callers bind through the vtable only. The runtime maps
        /// declaration order to slot order, so moving, adding or removing a member here sends calls
        /// to the wrong native method. No member sets PreserveSig, so a failing HRESULT from
        /// AddValue or any later call surfaces as a COMException rather than a return code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AddValue([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
        
        /// <summary>
        /// Insert takes a position and a value, Remove a position alone and RemoveValue a value
        /// alone, so entries can be addressed either way. Index is a 32-bit int passed by value.
        /// What an out-of-range index does is up to the native object, and a failure reaches
        /// managed code as a COMException.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Insert([System.Runtime.InteropServices.InAttribute()] int Index, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
        
        /// <summary>
        /// RemoveValue carries no index, so the native object has only the IGPValue pointer passed
        /// in to find the entry by.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RemoveValue([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
        
        /// <summary>
        /// Remove returns nothing, so the only sign that Index did not name an entry is an
        /// exception raised from a failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Remove([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Replace has exactly the same (int Index, IGPValue Value) signature as Insert, so calling
        /// one where the other was meant compiles without complaint while changing the outcome.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Replace([System.Runtime.InteropServices.InAttribute()] int Index, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.Geodatabase.IGPValue Value);
    }
    
    /// <summary>
    /// Interface IGPNetCDFWorkspace
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4160)))]
    [System.Runtime.InteropServices.GuidAttribute("989FAB73-2AF7-4823-9BE0-5732BF089AA6")]
    public interface IGPNetCDFWorkspace {
        
        /// <summary>
        /// IGPNetCDFWorkspace has no InterfaceType attribute, so it defaults to a dual interface.
        /// Its TypeLibType 4160 is the dual flag (64) plus the dispatchable flag (4096). Each
        /// member therefore carries a DispId, numbered 1 through 12 in declaration order, for
        /// late-bound IDispatch callers, and the vtable order still must match the native one.
        /// Initialize is the only member that takes a workspace object, an INetCDFWorkspace
        /// pointer; the rest identify variables, dimensions and attributes by BSTR name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void Initialize([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ESRI.ArcGIS.DataSourcesNetCDF.INetCDFWorkspace pNetCDFWorkspace);
        
        /// <summary>
        /// GetVariables and GetDimensions take no argument and each return an IGpEnumList interface
        /// pointer. The runtime wraps that pointer in a wrapper that holds a COM reference until it
        /// is collected or released.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IGpEnumList GetVariables();
        
        /// <summary>
        /// Each of GetVariablesByDimension and GetDimensionsByVariable takes a single name and
        /// returns the same IGpEnumList interface type as the no-argument call declared just before
        /// it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IGpEnumList GetVariablesByDimension([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string dimension);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IGpEnumList GetDimensions();
        
        /// <summary>
        /// The string parameters are marshaled as BSTR, so a null C# string reaches the native
        /// method as a null BSTR. The native object decides how to treat that, or a name it does
        /// not know, and a failing HRESULT surfaces as a COMException.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IGpEnumList GetDimensionsByVariable([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string variable);
        
        /// <summary>
        /// GetDimensionSize returns a plain 32-bit int, unlike the dimension values themselves,
        /// which come back as VARIANTs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        int GetDimensionSize([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string dimension);
        
        /// <summary>
        /// GetDimensionValue and GetDimensionIndex have mirror-image signatures. One takes
        /// (dimension, int Index) and returns a VARIANT boxed into object; the other takes
        /// (dimension, object Value) and returns an int. The managed type inside the returned
        /// object depends on the VARIANT the native side fills in, so callers test the boxed type
        /// before casting.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetDimensionValue([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string dimension, [System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Value is converted into a VARIANT from its boxed managed type. For example, a boxed 3
        /// becomes VT_I4 while a boxed 3.0 becomes VT_R8, so the same number can reach the native
        /// lookup with different VARIANT types.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        int GetDimensionIndex([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string dimension, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Value);
        
        /// <summary>
        /// GetAttributeNames takes a variable name of the same form as the first parameter of
        /// GetAttributeValue, and returns the names as an IGpEnumList.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IGpEnumList GetAttributeNames([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string variable);
        
        /// <summary>
        /// Besides the variable and attribute names, GetAttributeValue takes an int valueIndex, so
        /// one attribute is read one indexed value per call. The result is a VARIANT boxed into
        /// object, as with GetDimensionValue.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetAttributeValue([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string variable, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string attribute, [System.Runtime.InteropServices.InAttribute()] int valueIndex);
        
        /// <summary>
        /// The field type comes back as text rather than an enumeration, so callers compare
        /// strings. The marshaler copies the returned BSTR into a managed string and frees the
        /// native one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFieldType([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// GetSpatialReference needs three names: the variable, then the dimensions passed as xDim
        /// and yDim. All three are plain strings, so swapping xDim and yDim still compiles. The
        /// result is an IGpSpRefObject interface pointer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IGpSpRefObject GetSpatialReference([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string variable, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string xDim, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string yDim);
    }
    
    /// <summary>
    /// Interface IGPNumericDomain
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("8314B3A2-0001-450B-A503-7B152D2A6E28")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    public interface IGPNumericDomain {
        
        /// <summary>
        /// IGPNumericDomain is IUnknown-based and has only two members, which write and read one
        /// double limit together with a bool flag. SetHighLimit sends the flag first and the number
        /// second; HighLimit lacks the In attribute that allowHighLimit has, which makes no
        /// difference for a double passed by value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetHighLimit([System.Runtime.InteropServices.InAttribute()] bool allowHighLimit, double HighLimit);
        
        /// <summary>
        /// GetHighLimit returns the number as its result and hands the flag back through an out
        /// bool, so one call yields both. For example, double limit = d.GetHighLimit(out bool
        /// allow) fills allow as well. With no MarshalAs attribute, the bool uses the COM-interop
        /// default, VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double GetHighLimit(out bool allowHighLimit);
    }
    
    /// <summary>
    /// Interface IGPParameter2
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("3A5BCFF9-9178-4CFE-9CD9-20B7593CB17F")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    public interface IGPParameter2 : IGPParameter {
        
        /// <summary>
        /// IGPParameter2 derives from IGPParameter yet redeclares its members with new. For an
        /// IUnknown-based COM import, the runtime lays out the vtable only from members declared on
        /// the interface itself, so inherited members are repeated in native order to keep later
        /// slots aligned. Every property here is get-only. The DispIds climb by one per member from
        /// 1610678272, so each name maps to one fixed number for late-bound callers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678272)]
        new string Name {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// DisplayName, like Name, is returned as a BSTR that the marshaler copies into a managed
        /// string and then frees.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678273)]
        new string DisplayName {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Direction and ParameterType return enum types with no MarshalAs attribute, so each
        /// crosses as the enum's underlying integer, and a value the enum does not name still
        /// arrives as that number.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678274)]
        new esriGPParameterDirection Direction {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// DataType, Domain, Value, ControlCLSID, ParameterDependencies and ChoiceList return
        /// interface pointers (UnmanagedType.Interface). Each one is wrapped in a runtime-callable
        /// wrapper holding a COM reference until it is collected or released.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678275)]
        new ESRI.ArcGIS.Geodatabase.IGPDataType DataType {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610678276)]
        new esriGPParameterType ParameterType {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// ParameterDependencies returns an IEnumBSTR, an enumerator of strings, the plural
        /// counterpart of the single BSTR name that AddDependency on IGPParameterEdit takes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678277)]
        new ESRI.ArcGIS.esriSystem.IEnumBSTR ParameterDependencies {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610678278)]
        new ESRI.ArcGIS.Geodatabase.IGPDomain Domain {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Enabled, Altered and HasBeenValidated carry no MarshalAs attribute, so each uses the
        /// COM-interop default for bool, VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678279)]
        new bool Enabled {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Value returns an IGPValue, the same interface type that IGPMultiValue accepts in
        /// AddValue, Insert, RemoveValue and Replace.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678280)]
        new ESRI.ArcGIS.Geodatabase.IGPValue Value {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// ControlCLSID returns a UID object marshaled as an interface pointer rather than a Guid
        /// struct.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678281)]
        new ESRI.ArcGIS.esriSystem.UID ControlCLSID {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// DefaultEnvironmentName returns a BSTR copied into a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678282)]
        new string DefaultEnvironmentName {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// DisplayOrder is a 32-bit int with no marshaling attribute, passed directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678283)]
        new int DisplayOrder {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Altered and HasBeenValidated are separate flags with consecutive DispIds. Both are
        /// read-only here; their setters are declared on IGPParameterEdit2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678284)]
        new bool Altered {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610678285)]
        new bool HasBeenValidated {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Category and ChoiceList sit after HasBeenValidated in declaration order and so occupy
        /// the last slots. Category's DispId here is 1610678286, while the Category setter on
        /// IGPParameterEdit2 uses 1610678287.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678286)]
        new string Category
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// ChoiceList uses DispId 1610678287, one below the 1610678288 of its setter on
        /// IGPParameterEdit2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678287)]
        new ESRI.ArcGIS.Geodatabase.IGPChoiceList ChoiceList
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }
    
    /// <summary>
    /// Interface IGPParameterEdit
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("41EA73EE-8C7F-4EC8-BF00-1C5B11EF781D")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    public interface IGPParameterEdit {
        
        /// <summary>
        /// IGPParameterEdit has a single member, AddDependency, which takes one name per call as a
        /// BSTR that the marshaler allocates for the call and frees afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AddDependency([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
    }
    
    /// <summary>
    /// Interface IGPParameterEdit2
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("1BA34152-5E03-4DF1-A402-22C7E2A9F869")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    public interface IGPParameterEdit2 : IGPParameterEdit {
        
        /// <summary>
        /// IGPParameterEdit2 derives from IGPParameterEdit and redeclares members with new, for the
        /// same vtable reason as IGPParameter2. Every property here is set-only, so nothing written
        /// through it can be read back through this interface. The DispIds for Name through
        /// HasBeenValidated equal those of the matching getters on IGPParameter2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678272)]
        new string Name {
            // Each setter marks its value In and, for strings, BSTR. The marshaler builds the BSTR
            // for the call and frees it once the call returns, so under COM rules the native side
            // keeps the text only by copying it.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610678273)]
        new string DisplayName {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Direction takes the enum by value with no marshaling attribute, so it crosses as the
        /// enum's underlying integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678274)]
        new esriGPParameterDirection Direction {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// An interface-valued setter passes a pointer to the given object, and the native side
        /// takes its own reference under COM rules. A null argument arrives as a null pointer, and
        /// its handling is left to the native object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678275)]
        new ESRI.ArcGIS.Geodatabase.IGPDataType DataType {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610678276)]
        new esriGPParameterType ParameterType {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// ParameterDependencies accepts a whole IEnumBSTR at once, while AddDependency takes a
        /// single name per call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678277)]
        new ESRI.ArcGIS.esriSystem.IEnumBSTR ParameterDependencies {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610678278)]
        new ESRI.ArcGIS.Geodatabase.IGPDomain Domain {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Enabled, like the other bool setters here, sends a VARIANT_BOOL by the COM-interop
        /// default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678279)]
        new bool Enabled {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Value takes an IGPValue pointer, the same type IGPParameter2.Value returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678280)]
        new ESRI.ArcGIS.Geodatabase.IGPValue Value {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// ControlCLSID takes a UID object as an interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678281)]
        new ESRI.ArcGIS.esriSystem.UID ControlCLSID {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610678282)]
        new string DefaultEnvironmentName {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// DisplayOrder is sent as a plain 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678283)]
        new int DisplayOrder {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Altered and HasBeenValidated are set independently; nothing in this declaration ties one
        /// to the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678284)]
        new bool Altered {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// HasBeenValidated keeps DispId 1610678285, the last in the unbroken run that starts at
        /// Name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678285)]
        new bool HasBeenValidated {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// AddDependency is redeclared here without a DispId, between HasBeenValidated (1610678285)
        /// and Category (1610678287), and the DispId sequence skips 1610678286 at that spot. For
        /// this IUnknown-based interface its slot follows its place in declaration order, so it
        /// must stay exactly here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void AddDependency([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);

        /// <summary>
        /// Category's setter uses DispId 1610678287, not the 1610678286 of the getter on
        /// IGPParameter2, so late-bound code takes each number from its own interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678287)]
        new string Category
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// ChoiceList's setter is the last declared member and therefore the last vtable slot of
        /// IGPParameterEdit2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610678288)]
        new ESRI.ArcGIS.Geodatabase.IGPChoiceList ChoiceList
        {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
    }
    
    /// <summary>
    /// Interface IGPParameterInfos
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("0785EAB1-F0F7-4CF7-A813-2E67612B0FE4")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    public interface IGPParameterInfos {
        
        /// <summary>
        /// IGPParameterInfos is an IUnknown-based list of IGPParameterInfo pointers edited by
        /// position: Add and Insert put entries in, Remove takes one out by Index, and RemoveAll
        /// clears them. It declares no count or item accessor of its own.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Add([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] IGPParameterInfo pParmInfo);
        
        /// <summary>
        /// Insert takes the position first and the IGPParameterInfo second, the same order
        /// IGPMultiValue.Insert uses for its value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Insert([System.Runtime.InteropServices.InAttribute()] int Index, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] IGPParameterInfo pParmInfo);
        
        /// <summary>
        /// Remove takes only an int Index; an index the list does not hold is reported, if at all,
        /// as a COMException from the failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Remove([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// RemoveAll takes no arguments and returns nothing, so the only sign of failure is an
        /// exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RemoveAll();
    }
    
    /// <summary>
    /// Interface IGPParseString
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("05BEBF04-93DB-4B17-97BD-B158792C6625")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    public interface IGPParseString {
        
        /// <summary>
        /// Initialize takes the text and the separator as two BSTRs. NextToken, NextSimpleToken and
        /// IsNextTokenQuoted take no arguments, so what they read comes from state held by the
        /// object, and Initialize is the only member here that sets it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Initialize([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string String, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string separator);
        
        /// <summary>
        /// NextToken and NextSimpleToken share the same signature, a BSTR result and no arguments,
        /// so the compiler cannot catch one used in place of the other.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string NextToken();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string NextSimpleToken();
        
        /// <summary>
        /// IsNextTokenQuoted reports on the next token as a bool with no argument, marshaled as
        /// VARIANT_BOOL by the COM-interop default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IsNextTokenQuoted();
        
        /// <summary>
        /// Besides its string result, CheckToken takes one inChar string and reports two flags
        /// through out bools, pInQuote and pTokenDone, so a caller feeding input piece by piece
        /// learns after each piece whether it is inside a quote and whether the token has ended.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CheckToken([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string inChar, out bool pInQuote, out bool pTokenDone);
    }
    
    /// <summary>
    /// Interface IGPParseString2
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("1A39705F-345B-4C6D-B5D5-AAD3F5B4B218")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    public interface IGPParseString2 {
        
        /// <summary>
        /// IGPParseString2 does not derive from IGPParseString. It repeats the same five members in
        /// the same order, then appends more, so the two are separate interface types with
        /// different GUIDs. Casting an object from one to the other makes the runtime call
        /// QueryInterface, which throws InvalidCastException if the object lacks the second
        /// interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Initialize([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string String, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string separator);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string NextToken();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string NextSimpleToken();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IsNextTokenQuoted();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CheckToken([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string inChar, out bool pInQuote, out bool pTokenDone);
        
        /// <summary>
        /// RemainingText takes no argument and returns a BSTR, read from the same object state as
        /// the token calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string RemainingText();
        
        /// <summary>
        /// NextDouble, NextLong and NextBoolean return typed values directly instead of a BSTR, so
        /// text that cannot be read as that type can only be reported through a failing HRESULT,
        /// which becomes a COMException.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double NextDouble();
        
        /// <summary>
        /// NextLong returns a C# int, 32 bits wide, so it covers -2,147,483,648 to 2,147,483,647,
        /// and a larger number in the text cannot come back through this signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NextLong();
        
        /// <summary>
        /// NextBoolean returns a bool marshaled as VARIANT_BOOL by default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool NextBoolean();
        
        /// <summary>
        /// NeedsQuote and QuoteString both take the text as a BSTR; one answers with a bool and the
        /// other returns a new string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool NeedsQuote([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string text);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string QuoteString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string text);
        
        /// <summary>
        /// StringToDouble and DoubleToString convert between text and double without a culture or
        /// format argument, so any formatting rule is decided by the native object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double StringToDouble([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string text);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DoubleToString([System.Runtime.InteropServices.InAttribute()] double Value);
    }
    
    /// <summary>
    /// Interface IGPPoint
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(256)))]
    [System.Runtime.InteropServices.GuidAttribute("A3CD267B-86A1-4ED6-A8DD-5AE09B84F00E")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(1)))]
    public interface IGPPoint {
        
        /// <summary>
        /// IGPPoint exposes only SetCoords, which sends X and Y as two doubles in one call. It has
        /// no getter, so the coordinates cannot be read back through this interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetCoords([System.Runtime.InteropServices.InAttribute()] double X, [System.Runtime.InteropServices.InAttribute()] double Y);
    }
}
#pragma warning restore 1591
