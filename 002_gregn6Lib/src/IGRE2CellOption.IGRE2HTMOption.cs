/*
 * Declares two COM interop interfaces through which managed code reads and sets export options on
 * a native reporting object, with HTML export adding its own settings on top of the cell-based
 * ones. Each member carries a DispId, so late-bound IDispatch calls and early-bound vtable calls
 * reach the same native member, and strings cross the boundary as BSTRs. The derived interface
 * repeats every inherited member in the same order before its own, which lets the runtime lay out
 * vtable slots that match the native interface; reordering or dropping a member shifts every later
 * slot and binds calls to the wrong native function.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must equal the native interface identifier, since casting a COM object to this type
    /// queries for it; TypeLibType 0x10c0 combines the dual, nonextensible and dispatchable flags
    /// of TypeLibTypeFlags.
    /// </summary>
    [ComImport, TypeLibType(0x10c0), Guid("EBF161F0-F347-441A-9C0D-0ACA7824793B")]
    public interface IGRE2CellOption : IGRExportOption
    {
        [DispId(1)]
        string FileName { [DispId(1)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(1)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [ComAliasName("gregn6Lib.GRExportType"), DispId(2)]
        GRExportType ExportType { [return: ComAliasName("gregn6Lib.GRExportType")] [DispId(2)] get; }

        [DispId(3)]
        bool MailExportFile { [DispId(3)] get; [param: In] [DispId(3)] set; }

        [DispId(4)]
        string MailTo { [DispId(4)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(4)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(5)]
        string MailSubject { [DispId(5)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(5)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(6)]
        string MailText { [DispId(6)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(6)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(7)]
        bool AbortShowOptionDlg { [DispId(7)] get; [param: In] [DispId(7)] set; }

        [DispId(8)]
        bool AbortOpenFile { [DispId(8)] get; [param: In] [DispId(8)] set; }

        /// <summary>
        /// Each As property returns an interface pointer typed for one export format and marshaled
        /// as a COM interface, so the caller receives a wrapper of the declared type; these eight
        /// properties occupy consecutive DispIds 9 through 0x10.
        /// </summary>
        [DispId(9)]
        IGRE2CellOption AsE2CellOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(9)] get; }

        [DispId(10)]
        IGRE2XLSOption AsE2XLSOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(10)] get; }

        [DispId(11)]
        IGRE2TXTOption AsE2TXTOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(11)] get; }

        [DispId(12)]
        IGRE2HTMOption AsE2HTMOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(12)] get; }

        [DispId(13)]
        IGRE2RTFOption AsE2RTFOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(13)] get; }

        [DispId(14)]
        IGRE2PDFOption AsE2PDFOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(14)] get; }

        [DispId(15)]
        IGRE2CSVOption AsE2CSVOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(15)] get; }

        [DispId(0x10)]
        IGRE2IMGOption AsE2IMGOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x10)] get; }

        /// <summary>
        /// DispIds jump here from 0x10 to 0x14, and later to 30 and 50, so the ids are not
        /// contiguous and each must stay exactly as the native type library defines it.
        /// </summary>
        [DispId(0x14)]
        bool ShowOptionDlg();
        /// <summary>
        /// Both identifiers come back through out parameters as unsigned 32-bit values, so callers
        /// must supply variables to receive them rather than read a return value.
        /// </summary>
        [DispId(30)]
        void _GetFileTextResID(out uint pExtFileNameID, out uint pExtFileDescID);
        /// <summary>
        /// The cell-export switches occupy the DispId block 50 through 0x38; on COM interfaces
        /// these bool members marshal as VARIANT_BOOL by default.
        /// </summary>
        [DispId(50)]
        bool ExportPageBreak { [DispId(50)] get; [param: In] [DispId(50)] set; }

        [DispId(0x33)]
        bool ExportPageHeaderFooter { [DispId(0x33)] get; [param: In] [DispId(0x33)] set; }

        [DispId(0x34)]
        bool OnlyExportDetailGrid { [DispId(0x34)] get; [param: In] [DispId(0x34)] set; }

        [DispId(0x35)]
        bool SupressEmptyLines { [DispId(0x35)] get; [param: In] [DispId(0x35)] set; }

        [DispId(0x36)]
        bool ColumnAsDetailGrid { [DispId(0x36)] get; [param: In] [DispId(0x36)] set; }

        [DispId(0x37)]
        bool OnlyExportPureText { [DispId(0x37)] get; [param: In] [DispId(0x37)] set; }

        [DispId(0x38)]
        bool SameAsPrint { [DispId(0x38)] get; [param: In] [DispId(0x38)] set; }
    }

    /// <summary>
    /// Extends the cell-option interface for HTML output; a cast to this type succeeds only when
    /// the native object answers a query for this Guid.
    /// </summary>
    [ComImport, Guid("F5D15E31-FA9A-42BE-BE9C-8688E7D9D6A0"), TypeLibType(0x10c0)]
    public interface IGRE2HTMOption : IGRE2CellOption
    {
        /// <summary>
        /// Repeats the inherited members with identical DispIds and signatures in the same order,
        /// so the slots before the HTML-specific members line up with the base interface; without
        /// the new keyword, the compiler warns that each one hides its base member.
        /// </summary>
        [DispId(1)]
        string FileName { [DispId(1)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(1)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [ComAliasName("gregn6Lib.GRExportType"), DispId(2)]
        GRExportType ExportType { [return: ComAliasName("gregn6Lib.GRExportType")] [DispId(2)] get; }

        [DispId(3)]
        bool MailExportFile { [DispId(3)] get; [param: In] [DispId(3)] set; }

        [DispId(4)]
        string MailTo { [DispId(4)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(4)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(5)]
        string MailSubject { [DispId(5)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(5)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(6)]
        string MailText { [DispId(6)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(6)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(7)]
        bool AbortShowOptionDlg { [DispId(7)] get; [param: In] [DispId(7)] set; }

        [DispId(8)]
        bool AbortOpenFile { [DispId(8)] get; [param: In] [DispId(8)] set; }

        [DispId(9)]
        IGRE2CellOption AsE2CellOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(9)] get; }

        [DispId(10)]
        IGRE2XLSOption AsE2XLSOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(10)] get; }

        [DispId(11)]
        IGRE2TXTOption AsE2TXTOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(11)] get; }

        [DispId(12)]
        IGRE2HTMOption AsE2HTMOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(12)] get; }

        [DispId(13)]
        IGRE2RTFOption AsE2RTFOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(13)] get; }

        [DispId(14)]
        IGRE2PDFOption AsE2PDFOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(14)] get; }

        [DispId(15)]
        IGRE2CSVOption AsE2CSVOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(15)] get; }

        [DispId(0x10)]
        IGRE2IMGOption AsE2IMGOption { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x10)] get; }

        [DispId(0x14)]
        bool ShowOptionDlg();
        [DispId(30)]
        void _GetFileTextResID(out uint pExtFileNameID, out uint pExtFileDescID);
        [DispId(50)]
        bool ExportPageBreak { [DispId(50)] get; [param: In] [DispId(50)] set; }

        [DispId(0x33)]
        bool ExportPageHeaderFooter { [DispId(0x33)] get; [param: In] [DispId(0x33)] set; }

        [DispId(0x34)]
        bool OnlyExportDetailGrid { [DispId(0x34)] get; [param: In] [DispId(0x34)] set; }

        [DispId(0x35)]
        bool SupressEmptyLines { [DispId(0x35)] get; [param: In] [DispId(0x35)] set; }

        [DispId(0x36)]
        bool ColumnAsDetailGrid { [DispId(0x36)] get; [param: In] [DispId(0x36)] set; }

        [DispId(0x37)]
        bool OnlyExportPureText { [DispId(0x37)] get; [param: In] [DispId(0x37)] set; }

        [DispId(0x38)]
        bool SameAsPrint { [DispId(0x38)] get; [param: In] [DispId(0x38)] set; }

        /// <summary>
        /// HTML-specific members start at DispId 60 and follow the repeated block, so they take the
        /// vtable slots after SameAsPrint; any further member must be appended after Title to keep
        /// the earlier slots stable.
        /// </summary>
        [DispId(60)]
        bool MultiPage { [DispId(60)] get; [param: In] [DispId(60)] set; }

        [DispId(0x3d)]
        string PicturePath { [DispId(0x3d)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x3d)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(0x3e)]
        bool ShowNavLink { [DispId(0x3e)] get; [param: In] [DispId(0x3e)] set; }

        /// <summary>
        /// Title, like PicturePath, crosses as a BSTR, and its setter passes the managed string
        /// into the native object only.
        /// </summary>
        [DispId(0x3f)]
        string Title { [DispId(0x3f)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x3f)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    }
}
