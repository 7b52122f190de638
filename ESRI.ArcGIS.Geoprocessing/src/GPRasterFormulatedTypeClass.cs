/*
 * Wraps the COM coclass registered under the Guid below as a geoprocessing data type descriptor:
 * new activates it, and the COM object answers each extern member. Read-only properties describe
 * the type through its names, control class id, full name, and help and metadata files.
 * CreateValue turns text into a value object. ValidateDataType and ValidateValue return a message
 * object for a candidate type, or for a value checked against a domain. The IClone members copy
 * and compare the descriptor itself.
 */
using System.Runtime.InteropServices;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;

namespace ESRI.ArcGIS.Geoprocessing
{

    [Guid("3F0B0C21-F0E9-48F0-BE22-72A4A405BF8A")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class GPRasterFormulatedTypeClass : GPRasterFormulatedType, IGPRasterFormulatedType, IDEGeoDatasetType, IGPDataType, IClone
    {
        public virtual extern string Name
        {
            // BStr marshaling converts the returned COM string into a managed string and releases
            // the native copy.
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        public virtual extern string DisplayName
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        public virtual extern UID ControlCLSID
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        public virtual extern IName FullName
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        public virtual extern string HelpFile
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// A plain int needs no marshaling attribute, unlike the string and interface getters
        /// around it.
        /// </summary>
        public virtual extern int HelpContext
        {
            get;
        }

        public virtual extern string MetadataFile
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPValue CreateValue(string text);

        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage ValidateDataType(IGPDataType Type);

        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IGPMessage ValidateValue(IGPValue Value, IGPDomain Domain);

        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IClone Clone();

        public virtual extern void Assign(IClone src);

        public virtual extern bool IsEqual(IClone other);

        public virtual extern bool IsIdentical(IClone other);
    }
}
