/*
 * Wraps a COM string tokenizer that splits text on a separator and converts tokens to double, int
 * and bool. Initialize is the only member here that takes both the whole text and a separator.
 * NextToken, NextSimpleToken, IsNextTokenQuoted, RemainingText, NextDouble, NextLong and
 * NextBoolean take no arguments, so they can only read position state held inside the COM object,
 * which makes Initialize the call to make first. NeedsQuote, QuoteString, StringToDouble and
 * DoubleToString instead receive their text or value as an argument.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

using ESRI.ArcGIS;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.esriSystem;

namespace ESRI.ArcGIS.Geoprocessing
{

    /// <summary>
    /// The class implements both IGPParseString and IGPParseString2. The public members serve the
    /// class and the first interface, and the explicit region below answers calls made through an
    /// IGPParseString2 reference.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("9d1636d7-383a-45c1-b2e8-29ac59127827")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
	public class GPParseStringClass : GPParseString, IGPParseString, IGPParseString2
	{
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Initialize([In] [MarshalAs(UnmanagedType.BStr)] string String, [In] [MarshalAs(UnmanagedType.BStr)] string separator);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string NextToken();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string NextSimpleToken();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsNextTokenQuoted();

        /// <summary>
        /// CheckToken yields three results: the BSTR return value, plus the pInQuote and pTokenDone
        /// flags written through out parameters. The call site must supply variables for both flags
        /// even when it needs only one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CheckToken([In] [MarshalAs(UnmanagedType.BStr)] string inChar, out bool pInQuote, out bool pTokenDone);

        #region Explicit implementation of IGPParseString2..........................................................
        /// <summary>
        /// These explicit entries repeat the IGPParseString signatures. A caller holding an
        /// IGPParseString2 reference binds here rather than to the public methods, but both routes
        /// reach the same COM instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IGPParseString2.Initialize([In] [MarshalAs(UnmanagedType.BStr)] string String, [In] [MarshalAs(UnmanagedType.BStr)] string separator);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IGPParseString2.NextToken();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IGPParseString2.NextSimpleToken();

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IGPParseString2.IsNextTokenQuoted();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IGPParseString2.CheckToken([In] [MarshalAs(UnmanagedType.BStr)] string inChar, out bool pInQuote, out bool pTokenDone);
        #endregion

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string RemainingText();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern double NextDouble();

        /// <summary>
        /// NextLong returns a C# int, the 32-bit width of a COM long, so this signature cannot
        /// carry a value outside the Int32 range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int NextLong();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool NextBoolean();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool NeedsQuote([In] [MarshalAs(UnmanagedType.BStr)] string text);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string QuoteString([In] [MarshalAs(UnmanagedType.BStr)] string text);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern double StringToDouble([In] [MarshalAs(UnmanagedType.BStr)] string text);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string DoubleToString([In] double Value);
    }
}
