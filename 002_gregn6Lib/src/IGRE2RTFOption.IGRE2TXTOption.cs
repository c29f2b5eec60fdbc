/*
 * Declares two COM interfaces through which managed code reads and sets the engine's export
 * options for rich-text and plain-text output. Each call goes through the runtime's COM interop
 * layer to the engine object behind the interface. Both interfaces repeat every member of
 * IGRE2CellOption in the same order before adding their own. A COM import interface's vtable
 * follows declaration order, so moving, inserting or removing a member makes later calls reach the
 * wrong slot. DispId values are what late-bound callers match on, so they must stay as declared.
 */
namespace gregn6Lib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;

    /// <summary>
    /// The Guid is the interface ID the runtime passes to QueryInterface when an engine object is
    /// cast to this type. The cast throws InvalidCastException if the object does not expose this
    /// ID.
    /// </summary>
    [Guid("F4AA885F-AF9C-4032-A65A-F3DFD458C289")]
    [TypeLibType(0x10C0)]
    [ComImport]
    public interface IGRE2RTFOption : IGRE2CellOption
    {
        /// <summary>
        /// Members without PreserveSig have their HRESULT checked by the runtime, so a failing call
        /// on any member here is raised as an exception rather than returned.
        /// </summary>
        [DispId(1)]
        string FileName
        {
            // The returned BSTR is converted to a managed string and freed by the marshaler, so
            // the caller owns only the managed copy.
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            get;
            // The marshaler builds a temporary BSTR for the call and frees it afterwards. A null
            // string is passed as a null BSTR.
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            set;
        }
        /// <summary>
        /// ExportType has only a getter, so the export kind cannot be changed through this
        /// interface. The ComAliasName keeps the type library's name for the enum.
        /// </summary>
        [DispId(2)]
        [ComAliasName("gregn6Lib.GRExportType")]
        GRExportType ExportType { [return: ComAliasName("gregn6Lib.GRExportType")] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(2)] get; }
        /// <summary>
        /// Like every bool member here, this marshals as a COM VARIANT_BOOL by default, where true
        /// is -1 and false is 0, rather than as a one-byte value.
        /// </summary>
        [DispId(3)]
        bool MailExportFile
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            set;
        }
        /// <summary>
        /// MailTo, MailSubject and MailText are plain BSTR properties using the same string
        /// marshaling as FileName.
        /// </summary>
        [DispId(4)]
        string MailTo
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            set;
        }
        [DispId(5)]
        string MailSubject
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            set;
        }
        [DispId(6)]
        string MailText
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            set;
        }
        /// <summary>
        /// AbortShowOptionDlg and AbortOpenFile are read-write flags. Nothing in these declarations
        /// ties them to ShowOptionDlg or to file opening beyond their names.
        /// </summary>
        [DispId(7)]
        bool AbortShowOptionDlg
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(7)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(7)]
            set;
        }
        [DispId(8)]
        bool AbortOpenFile
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(8)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(8)]
            set;
        }
        /// <summary>
        /// Each As-property returns an interface pointer typed for one export kind. The
        /// MarshalAs(Interface) attribute makes the runtime wrap the pointer as that managed
        /// interface. A caller can then move between option views without a cast that could fail at
        /// QueryInterface.
        /// </summary>
        [DispId(9)]
        IGRE2CellOption AsE2CellOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(9)] get; }
        [DispId(10)]
        IGRE2XLSOption AsE2XLSOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(10)] get; }
        [DispId(11)]
        IGRE2TXTOption AsE2TXTOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(11)] get; }
        [DispId(12)]
        IGRE2HTMOption AsE2HTMOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(12)] get; }
        [DispId(13)]
        IGRE2RTFOption AsE2RTFOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(13)] get; }
        [DispId(14)]
        IGRE2PDFOption AsE2PDFOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(14)] get; }
        [DispId(15)]
        IGRE2CSVOption AsE2CSVOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(15)] get; }
        [DispId(16)]
        IGRE2IMGOption AsE2IMGOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(16)] get; }

        /// <summary>
        /// The bool result is the method's retval, taken after the runtime has checked the HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(20)]
        bool ShowOptionDlg();

        /// <summary>
        /// Both IDs come back through out parameters, so the caller must supply two uint variables.
        /// The values are only meaningful to the engine's own resource lookup.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(30)]
        void _GetFileTextResID(out uint pExtFileNameID, out uint pExtFileDescID);

        /// <summary>
        /// DispIds jump from 30 to 50 here. This shows where the base members end and the
        /// document-option members begin, and the gap must be kept as declared.
        /// </summary>
        [DispId(50)]
        bool ExportPageBreak
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(50)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(50)]
            set;
        }
        [DispId(51)]
        bool ExportPageHeaderFooter
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(51)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(51)]
            set;
        }
        [DispId(52)]
        bool OnlyExportDetailGrid
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(52)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(52)]
            set;
        }
        /// <summary>
        /// The SupressEmptyLines spelling is part of the member's identity for early-bound callers.
        /// Renaming it would break existing managed code, though not DispId 53 lookups.
        /// </summary>
        [DispId(53)]
        bool SupressEmptyLines
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(53)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(53)]
            set;
        }
        /// <summary>
        /// ColumnAsDetailGrid, OnlyExportPureText and SameAsPrint follow the same get/set
        /// VARIANT_BOOL pattern as ExportPageBreak.
        /// </summary>
        [DispId(54)]
        bool ColumnAsDetailGrid
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(54)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(54)]
            set;
        }
        [DispId(55)]
        bool OnlyExportPureText
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(55)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(55)]
            set;
        }
        [DispId(56)]
        bool SameAsPrint
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(56)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(56)]
            set;
        }
        /// <summary>
        /// DispIds 60 and 61 are Author and Creator strings on this interface. On IGRE2TXTOption
        /// the same IDs mean UsingTabChar and TextEncode, so a late-bound caller must know which
        /// interface it holds.
        /// </summary>
        [DispId(60)]
        string Author
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(60)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(60)]
            set;
        }
        /// <summary>
        /// Creator is the last slot in this interface's vtable. Any new member has to be appended
        /// after it to keep earlier slots stable.
        /// </summary>
        [DispId(61)]
        string Creator
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(61)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(61)]
            set;
        }
    }

    /// <summary>
    /// This interface has a different Guid and shares the RTF interface's layout up to SameAsPrint.
    /// Only its last two slots differ, in type and meaning.
    /// </summary>
    [Guid("3BB506AB-425B-43B0-BC82-28A61FCCF686")]
    [TypeLibType(0x10C0)]
    [ComImport]
    public interface IGRE2TXTOption : IGRE2CellOption
    {
        /// <summary>
        /// FileName and the following members repeat the base declarations slot for slot. The two
        /// interfaces' layouts can be compared line by line here.
        /// </summary>
        [DispId(1)]
        string FileName
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            set;
        }
        /// <summary>
        /// The export kind is read-only here as well. A text options object reports its kind
        /// through this getter and cannot be switched to another.
        /// </summary>
        [DispId(2)]
        [ComAliasName("gregn6Lib.GRExportType")]
        GRExportType ExportType { [return: ComAliasName("gregn6Lib.GRExportType")] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(2)] get; }
        [DispId(3)]
        bool MailExportFile
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            set;
        }
        [DispId(4)]
        string MailTo
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            set;
        }
        [DispId(5)]
        string MailSubject
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            set;
        }
        [DispId(6)]
        string MailText
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            set;
        }
        [DispId(7)]
        bool AbortShowOptionDlg
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(7)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(7)]
            set;
        }
        [DispId(8)]
        bool AbortOpenFile
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(8)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(8)]
            set;
        }
        /// <summary>
        /// The As-properties let code holding text options reach, for example, the RTF view through
        /// AsE2RTFOption. Whether that succeeds for a given object depends on the engine.
        /// </summary>
        [DispId(9)]
        IGRE2CellOption AsE2CellOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(9)] get; }
        [DispId(10)]
        IGRE2XLSOption AsE2XLSOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(10)] get; }
        [DispId(11)]
        IGRE2TXTOption AsE2TXTOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(11)] get; }
        [DispId(12)]
        IGRE2HTMOption AsE2HTMOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(12)] get; }
        [DispId(13)]
        IGRE2RTFOption AsE2RTFOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(13)] get; }
        [DispId(14)]
        IGRE2PDFOption AsE2PDFOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(14)] get; }
        [DispId(15)]
        IGRE2CSVOption AsE2CSVOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(15)] get; }
        [DispId(16)]
        IGRE2IMGOption AsE2IMGOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(16)] get; }

        /// <summary>
        /// Same retval-bool convention as the RTF interface's ShowOptionDlg.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(20)]
        bool ShowOptionDlg();

        /// <summary>
        /// Same out-parameter pair as on the RTF interface, at the same DispId and vtable slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(30)]
        void _GetFileTextResID(out uint pExtFileNameID, out uint pExtFileDescID);

        [DispId(50)]
        bool ExportPageBreak
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(50)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(50)]
            set;
        }
        [DispId(51)]
        bool ExportPageHeaderFooter
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(51)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(51)]
            set;
        }
        [DispId(52)]
        bool OnlyExportDetailGrid
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(52)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(52)]
            set;
        }
        /// <summary>
        /// Same DispId 53 and spelling as on the RTF interface. Code that sets this flag through
        /// either interface therefore uses the same ID.
        /// </summary>
        [DispId(53)]
        bool SupressEmptyLines
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(53)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(53)]
            set;
        }
        [DispId(54)]
        bool ColumnAsDetailGrid
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(54)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(54)]
            set;
        }
        [DispId(55)]
        bool OnlyExportPureText
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(55)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(55)]
            set;
        }
        /// <summary>
        /// SameAsPrint closes the block of slots shared with IGRE2RTFOption. The remaining two
        /// members are specific to text export.
        /// </summary>
        [DispId(56)]
        bool SameAsPrint
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(56)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(56)]
            set;
        }
        /// <summary>
        /// UsingTabChar takes DispId 60, which is Author, a string, on the RTF interface. Passing a
        /// string here through late binding would target the wrong kind of value.
        /// </summary>
        [DispId(60)]
        bool UsingTabChar
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(60)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(60)]
            set;
        }
        /// <summary>
        /// The ComAliasName tags the property with the type library's enum name, while the value
        /// marshals as the underlying enum integer.
        /// </summary>
        [DispId(61)]
        [ComAliasName("gregn6Lib.GRTextEncodeMode")]
        GRTextEncodeMode TextEncode
        {
            // The getter returns the enum value as the engine stores it. Values not named in
            // GRTextEncodeMode are not rejected by the cast on the managed side.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(61)]
            [return: ComAliasName("gregn6Lib.GRTextEncodeMode")]
            get;
            // The setter passes any GRTextEncodeMode value through unchecked. Any range checking
            // is left to the engine.
            [param: ComAliasName("gregn6Lib.GRTextEncodeMode")]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(61)]
            set;
        }
    }
}
