/*
 * Declares an imported COM dispatch interface with one void method per report event, carrying the
 * same parameters as the delegates in Delegates.cs. Calls arrive by DispId rather than by vtable
 * slot, so the numbers in the attributes, not the declaration order, tie each method to its event.
 * Every member is marked PreserveSig and takes only [In] arguments.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this GUID binds the declaration to an existing COM interface.
    /// InterfaceIsIDispatch makes it a dispinterface, so members are invoked through IDispatch with
    /// the DispId as key. Changing the GUID or any DispId breaks the match.
    /// </summary>
    [ComImport, Guid("330F80F5-4568-4F70-BFCB-683D3B90FEBB"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _IGridppReportEvents
    {
        /// <summary>
        /// DispIds 1 to 5 cover Initialize, FetchRecord, BeforePostRecord, BeforeSort and
        /// RuntimeError. The later numbers come in blocks with gaps: 20 and 22 to 25, 30 to 39, 40
        /// to 43, 50 to 51, 60 to 61, and 65.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Initialize();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        void FetchRecord();
        [DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforePostRecord();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(4)]
        void BeforeSort([In, MarshalAs(UnmanagedType.BStr)] string SortFields);
        /// <summary>
        /// ErrorID comes before ErrorMsg, matching the delegate; both are [In] only.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(5)]
        void RuntimeError([In] int ErrorID, [In, MarshalAs(UnmanagedType.BStr)] string ErrorMsg);
        [DispId(30), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ProcessBegin();
        [DispId(0x1f), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ProcessEnd();
        /// <summary>
        /// GroupBegin (0x20 = 32) and GroupEnd (0x21 = 33) receive the group object as an interface
        /// pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x20)]
        void GroupBegin([In, MarshalAs(UnmanagedType.Interface)] IGRGroup pSender);
        [DispId(0x21), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void GroupEnd([In, MarshalAs(UnmanagedType.Interface)] IGRGroup pSender);
        [DispId(0x22), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ProcessRecord();
        /// <summary>
        /// Declared after ProcessRecord (0x22 = 34) but numbered 0x26 = 38, above
        /// PageProcessRecord, PageStart and PageEnd (35 to 37). Only these numbers decide which
        /// method an incoming call reaches.
        /// </summary>
        [DispId(0x26), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void GeneratePagesBegin();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x27)]
        void GeneratePagesEnd();
        [DispId(0x23), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PageProcessRecord();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x24)]
        void PageStart();
        [DispId(0x25), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PageEnd();
        /// <summary>
        /// SectionFormat is 0x17 = 23, declared before FieldGetDisplayText at 20 and
        /// TextBoxGetDisplayText at 0x16 = 22. No member uses 21.
        /// </summary>
        [DispId(0x17), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SectionFormat([In, MarshalAs(UnmanagedType.Interface)] IGRSection pSender);
        [DispId(20), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void FieldGetDisplayText([In, MarshalAs(UnmanagedType.Interface)] IGRField pSender);
        [DispId(0x16), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void TextBoxGetDisplayText([In, MarshalAs(UnmanagedType.Interface)] IGRTextBox pSender);
        [DispId(0x18), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ControlCustomDraw([In, MarshalAs(UnmanagedType.Interface)] IGRControl pSender, [MarshalAs(UnmanagedType.Interface), In] IGRGraphics pGraphics);
        [DispId(0x19), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ChartRequestData([In, MarshalAs(UnmanagedType.Interface)] IGRChart pSender);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(40)]
        void PrintBegin();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x29)]
        void PrintEnd();
        /// <summary>
        /// PageNo is a plain int passed by value. PrintBegin through PrintAborted use 40 to 43
        /// (0x28 to 0x2b).
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x2a)]
        void PrintPage([In] int PageNo);
        [DispId(0x2b), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PrintAborted();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(50)]
        void ExportBegin([MarshalAs(UnmanagedType.Interface), In] IGRExportOption pOptionObject);
        [DispId(0x33), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ExportEnd([MarshalAs(UnmanagedType.Interface), In] IGRExportOption pOptionObject);
        /// <summary>
        /// The viewer arrives as an interface pointer. ShowPreviewWnd is 0x3c = 60 and
        /// ShowDesignerWnd is 0x3d = 61.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3c)]
        void ShowPreviewWnd([MarshalAs(UnmanagedType.Interface), In] GRPrintViewer pPrintViewer);
        /// <summary>
        /// The designer comes in as an IDispatch-typed object, unlike the other sender arguments,
        /// which have specific interface types.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x3d)]
        void ShowDesignerWnd([MarshalAs(UnmanagedType.IDispatch), In] object pDesigner);
        /// <summary>
        /// DispId 0x41 = 65 is the highest in the interface. The bool comes in as an [In] value
        /// after the control and the BSTR text.
        /// </summary>
        [DispId(0x41), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void HyperlinkClick([In, MarshalAs(UnmanagedType.Interface)] IGRControl pSender, [MarshalAs(UnmanagedType.BStr), In] string HyperlinkText, [In] bool FromPreviewPage);
    }
}
