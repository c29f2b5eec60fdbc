/*
 * Declares the COM interface that .NET code uses to set up a CSV export. It covers the target file
 * name, mailing of the exported file, dialog and open-file switches, which report content to
 * write, and the delimiter, quoting and text encoding. No managed state is kept: every property
 * accessor and method is forwarded by COM interop to the native object. The As-prefixed properties
 * return further option interfaces as wrapped interface pointers, and ShowOptionDlg reports back
 * through a bool.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Under COM interop, deriving from IGRE2CellOption does not put the base members into this
    /// interface's vtable. Slots come only from members declared here, so every slot the native
    /// layout holds before the CSV-specific members must also be declared here, in order.
    /// </summary>
    [Guid("F623A5E8-4AE4-494E-975B-3C5404428625"), ComImport, TypeLibType((short) 0x10c0)]
    public interface IGRE2CSVOption : IGRE2CellOption
    {
        /// <summary>
        /// Each property becomes a getter and a setter method. Both share one DispId for late
        /// binding and each takes its own vtable slot in declaration order. Strings cross as BSTRs
        /// in both directions.
        /// </summary>
        [DispId(1)]
        string FileName { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] set; }
        /// <summary>
        /// Only a getter is declared, so managed code can read the export type but not set it. The
        /// enum crosses as its underlying integer.
        /// </summary>
        [ComAliasName("gregn6Lib.GRExportType"), DispId(2)]
        GRExportType ExportType { [return: ComAliasName("gregn6Lib.GRExportType")] [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] get; }
        [DispId(3)]
        bool MailExportFile { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] set; }
        [DispId(4)]
        string MailTo { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [DispId(4), MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(5)]
        string MailSubject { [DispId(5), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr), In] [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] set; }
        [DispId(6)]
        string MailText { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [DispId(6), MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(7)]
        bool AbortShowOptionDlg { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] get; [param: In] [DispId(7), MethodImpl(MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// The setter is declared before the getter here, unlike in the properties above. Keep that
        /// order as it stands, because accessor order can decide which vtable slot holds get and
        /// which holds set.
        /// </summary>
        [DispId(8)]
        bool AbortOpenFile { [param: In] [DispId(8), MethodImpl(MethodImplOptions.InternalCall)] set; [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] get; }
        /// <summary>
        /// Each getter returns a COM interface pointer that the runtime wraps for managed use.
        /// AsE2CSVOption returns this same interface type.
        /// </summary>
        [DispId(9)]
        IGRE2CellOption AsE2CellOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] get; }
        [DispId(10)]
        IGRE2XLSOption AsE2XLSOption { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(11)]
        IGRE2TXTOption AsE2TXTOption { [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(12)]
        IGRE2HTMOption AsE2HTMOption { [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(13)]
        IGRE2RTFOption AsE2RTFOption { [MethodImpl(MethodImplOptions.InternalCall), DispId(13)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(14)]
        IGRE2PDFOption AsE2PDFOption { [MethodImpl(MethodImplOptions.InternalCall), DispId(14)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(15)]
        IGRE2CSVOption AsE2CSVOption { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] get; }
        [DispId(0x10)]
        IGRE2IMGOption AsE2IMGOption { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// The result crosses as a VARIANT_BOOL. DispId 20 stands apart from the property ids,
        /// which run from 1 to 0x10 (16).
        /// </summary>
        [DispId(20), MethodImpl(MethodImplOptions.InternalCall)]
        bool ShowOptionDlg();
        /// <summary>
        /// The native side writes both unsigned 32-bit values through out parameters. The caller
        /// passes two uint variables and reads them after the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
        void _GetFileTextResID(out uint pExtFileNameID, out uint pExtFileDescID);
        /// <summary>
        /// The CSV-specific members begin here at DispId 50 (0x32) and run in sequence to 0x38
        /// (56), then resume at 60. They must stay after all the members above so their vtable
        /// slots do not move.
        /// </summary>
        [DispId(50)]
        bool ExportPageBreak { [DispId(50), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(50)] [param: In] set; }
        [DispId(0x33)]
        bool ExportPageHeaderFooter { [param: In] [DispId(0x33), MethodImpl(MethodImplOptions.InternalCall)] set; [DispId(0x33), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x34)]
        bool OnlyExportDetailGrid { [param: In] [DispId(0x34), MethodImpl(MethodImplOptions.InternalCall)] set; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x34)] get; }
        [DispId(0x35)]
        bool SupressEmptyLines { [param: In] [DispId(0x35), MethodImpl(MethodImplOptions.InternalCall)] set; [DispId(0x35), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x36)]
        bool ColumnAsDetailGrid { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x36)] [param: In] set; [DispId(0x36), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x37)]
        bool OnlyExportPureText { [param: In] [DispId(0x37), MethodImpl(MethodImplOptions.InternalCall)] set; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x37)] get; }
        [DispId(0x38)]
        bool SameAsPrint { [DispId(0x38), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x38)] get; }
        /// <summary>
        /// sbyte holds one signed 8-bit character code. A comma is 44 (0x2C), while any code above
        /// 127 reads back as negative in C#. A delimiter that needs more than one byte cannot be
        /// expressed here.
        /// </summary>
        [DispId(60)]
        sbyte DelimiterChar { [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(60)] set; [DispId(60), MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// Unlike DelimiterChar, the quote setting crosses as a BSTR string, so it is not limited
        /// to one 8-bit code.
        /// </summary>
        [DispId(0x3d)]
        string QuoteText { [DispId(0x3d), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [DispId(0x3d), MethodImpl(MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// DispId skips 0x3e here. The encoding enum crosses as its underlying integer, so the
        /// GRTextEncodeMode values must match the native ones.
        /// </summary>
        [ComAliasName("gregn6Lib.GRTextEncodeMode"), DispId(0x3f)]
        GRTextEncodeMode TextEncode { [return: ComAliasName("gregn6Lib.GRTextEncodeMode")] [DispId(0x3f), MethodImpl(MethodImplOptions.InternalCall)] get; [param: In, ComAliasName("gregn6Lib.GRTextEncodeMode")] [DispId(0x3f), MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
