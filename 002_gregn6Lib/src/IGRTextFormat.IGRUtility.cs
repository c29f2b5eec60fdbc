/*
 * Declares two dual COM interfaces that .NET code calls into an unmanaged component through, with
 * no managed implementation: ComImport binds each call to the COM object whose interface GUID
 * matches. IGRTextFormat holds text layout settings. IGRUtility gathers factory, formatting,
 * dialog, printer and compression calls, and its CreateTextFormat hands out IGRTextFormat
 * instances. Early-bound calls go through vtable slots in declaration order, while late-bound
 * callers use the DispId numbers.
 */
namespace gregn6Lib
{
    using System;
    using System.Security;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The GUID must equal the interface ID in the component's type library; otherwise casting a
    /// COM object to this interface throws InvalidCastException.
    /// </summary>
    [ComImport, Guid("4C56923D-4012-4D28-8283-1B294C5C2A06")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible |
     TypeLibTypeFlags.FDispatchable)]
    public interface IGRTextFormat
    {
        /// <summary>
        /// The getter marshals its result as VARIANT_BOOL, the 16-bit Automation boolean whose true
        /// value is -1, so it converts correctly to a .NET bool.
        /// </summary>
        [DispId(1)]
        bool WordWrap { [return: MarshalAs(UnmanagedType.VariantBool)] [DispId(1)] get; [param: In] [DispId(1)] set; }

        [DispId(2)]
        bool EndEllipsis { [return: MarshalAs(UnmanagedType.VariantBool)] [DispId(2)] get; [param: In] [DispId(2)] set; }

        [DispId(3)]
        [ComAliasName("gregn6Lib.GRTextAlign")]
        GRTextAlign TextAlign { [return: ComAliasName("gregn6Lib.GRTextAlign")] [DispId(3)] get; [param: In, ComAliasName("gregn6Lib.GRTextAlign")] [DispId(3)] set; }

        [DispId(4)]
        [ComAliasName("gregn6Lib.GRTextOrientation")]
        GRTextOrientation TextOrientation { [return: ComAliasName("gregn6Lib.GRTextOrientation")] [DispId(4)] get; [param: In, ComAliasName("gregn6Lib.GRTextOrientation")] [DispId(4)] set; }

        [DispId(5)]
        double TextAngle { [DispId(5)] get; [param: In] [DispId(5)] set; }

        [DispId(6)]
        double CharacterSpacing { [DispId(6)] get; [param: In] [DispId(6)] set; }

        [DispId(7)]
        double LineSpacing { [DispId(7)] get; [param: In] [DispId(7)] set; }

        [DispId(8)]
        double FontWidthRatio { [DispId(8)] get; [param: In] [DispId(8)] set; }

        [DispId(9)]
        int FirstCharIndent { [DispId(9)] get; [param: In] [DispId(9)] set; }

        [DispId(10)]
        double ParagraphSpacing { [DispId(10)] get; [param: In] [DispId(10)] set; }

        [DispId(11)]
        bool HtmlTags { [return: MarshalAs(UnmanagedType.VariantBool)] [DispId(11)] get; [param: In] [DispId(11)] set; }

        /// <summary>
        /// DispIds jump from 11 to 20 here. The numbers need not be contiguous, but each must match
        /// the type library, or late-bound calls reach the wrong member.
        /// </summary>
        [DispId(20)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRTextFormat Clone();
    }

    [ComImport, Guid("FE08C5A0-22B5-4664-9DAA-4BB97C2C0771")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible |
     TypeLibTypeFlags.FDispatchable)]
    public interface IGRUtility
    {
        /// <summary>
        /// Each factory result is marshaled as an interface pointer and wrapped by the runtime in a
        /// callable wrapper for the matching interface.
        /// </summary>
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRPicture CreatePicture();

        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRRecordset CreateRecordset();

        [DispId(3)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRTextFormat CreateTextFormat();

        [DispId(4)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRBinaryObject CreateBinaryObject();

        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRDateTime CreateDateTime();

        [DispId(10)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string NumberFormat([In] double Value, [In, MarshalAs(UnmanagedType.BStr)] string Format);

        [DispId(11)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string NumberFormatToEnglish([In] double Value, [In] int Decimals);

        [DispId(12)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string NumberFormatToBigHZ([In] double Value, [In] int Decimals);

        [DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string NumberFormatToBigHZAmount([In] double Value);

        [DispId(14)]
        double NumberRound45([In] double Value, [In] int Decimals);

        [DispId(15)]
        double NumberRound465([In] double Value, [In] int Decimals);

        /// <summary>
        /// A .NET DateTime parameter travels to COM as an OLE Automation DATE by default.
        /// </summary>
        [DispId(20)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DateTimeFormat([In] DateTime Date, [In, MarshalAs(UnmanagedType.BStr)] string Format);

        [DispId(30)]
        int TooltipHoverTime { [DispId(30)] get; [param: In] [DispId(30)] set; }

        /// <summary>
        /// The out parameters let one call return all four skin values. SetSkin takes the same four
        /// values in the same order.
        /// </summary>
        [DispId(35)]
        void GetSkin(out int ColorRed, out int ColorGreen, out int ColorBlue, out int Style);

        [DispId(36)]
        void SetSkin([In] int ColorRed, [In] int ColorGreen, [In] int ColorBlue, [In] int Style);

        [DispId(37)]
        void SetHyperlinkClickedColor([In] int ColorRed, [In] int ColorGreen, [In] int ColorBlue);

        [DispId(38)]
        void LoadDefaultPreviewWinIcon([In, MarshalAs(UnmanagedType.BStr)] string PathFile);

        /// <summary>
        /// UnmanagedType.Struct on an object makes it travel as a VARIANT, so any
        /// Automation-compatible value can be passed; a byte array, for example, becomes a
        /// SAFEARRAY.
        /// </summary>
        [DispId(50)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GZCompress([In, MarshalAs(UnmanagedType.Struct)] object Val);

        [DispId(51)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GZUncompress([In, MarshalAs(UnmanagedType.Struct)] object Val);

        [DispId(52)]
        void HTTPRequestSend([In, MarshalAs(UnmanagedType.BStr)] string URL, [In, MarshalAs(UnmanagedType.Struct)] object data);

        [DispId(70)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ShowFolderDialog();

        [DispId(71)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ShowOpenFileDialog([In, MarshalAs(UnmanagedType.BStr)] string FileType, [In, MarshalAs(UnmanagedType.BStr)] string ExtFile, [In, MarshalAs(UnmanagedType.BStr)] string DefaultFile);

        [DispId(72)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ShowSaveFileDialog([In, MarshalAs(UnmanagedType.BStr)] string FileType, [In, MarshalAs(UnmanagedType.BStr)] string ExtFile, [In, MarshalAs(UnmanagedType.BStr)] string DefaultFile);

        [DispId(73)]
        int GetPrinterCount();

        [DispId(74)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPrinterName([In] int Index);

        [DispId(75)]
        int GetPrinterPaperCount([In, MarshalAs(UnmanagedType.BStr)] string PrinterName);

        /// <summary>
        /// Unlike GetPrinterPaperCount, this takes no printer name, so which printer the index
        /// refers to is decided inside the COM object rather than by this signature.
        /// </summary>
        [DispId(76)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPrinterPaperName([In] int Index);

        [DispId(95)]
        void DisableDebug();

        /// <summary>
        /// This is declared last although its DispId is 39. Moving it among the other members would
        /// shift the vtable slots of every later member and break early-bound calls, while
        /// late-bound callers find it by DispId alone.
        /// </summary>
        [DispId(39)]
        void SetMoneyLabelText([In, MarshalAs(UnmanagedType.BStr)] string MoneyLabelText);
    }
}
