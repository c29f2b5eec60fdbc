/*
 * Declares one delegate type for each event method of _IGridppReportEvents. Each delegate has the
 * same parameter list, order and marshaling attributes as the interface method whose name follows
 * the prefix. All of them are marked ComVisible(false), so they stay out of any COM type export,
 * while the interface holds the dispatch IDs. Every parameter is [In]: strings come in as BSTRs,
 * report objects as COM interface pointers, and nothing is written back through the arguments.
 * Each signature must stay in step with its interface method.
 */
namespace gregn6Lib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_BeforePostRecordEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_BeforeSortEventHandler([In, MarshalAs(UnmanagedType.BStr)] string SortFields);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_ChartRequestDataEventHandler([In, MarshalAs(UnmanagedType.Interface)] IGRChart pSender);

    /// <summary>
    /// Takes two interface pointers in a fixed order: the control first, then the graphics object.
    /// Swapping them would break the match with ControlCustomDraw on the interface.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IGridppReportEvents_ControlCustomDrawEventHandler([MarshalAs(UnmanagedType.Interface), In] IGRControl pSender, [In, MarshalAs(UnmanagedType.Interface)] IGRGraphics pGraphics);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_ExportBeginEventHandler([MarshalAs(UnmanagedType.Interface), In] IGRExportOption pOptionObject);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_ExportEndEventHandler([MarshalAs(UnmanagedType.Interface), In] IGRExportOption pOptionObject);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_FetchRecordEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_FieldGetDisplayTextEventHandler([In, MarshalAs(UnmanagedType.Interface)] IGRField pSender);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_GeneratePagesBeginEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_GeneratePagesEndEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_GroupBeginEventHandler([MarshalAs(UnmanagedType.Interface), In] IGRGroup pSender);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_GroupEndEventHandler([MarshalAs(UnmanagedType.Interface), In] IGRGroup pSender);

    /// <summary>
    /// This is the only delegate with three parameters: the control, the BSTR text, then a plain
    /// [In] bool. The order matches HyperlinkClick's parameter order.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IGridppReportEvents_HyperlinkClickEventHandler([In, MarshalAs(UnmanagedType.Interface)] IGRControl pSender, [In, MarshalAs(UnmanagedType.BStr)] string HyperlinkText, [In] bool FromPreviewPage);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_InitializeEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_PageEndEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_PageProcessRecordEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_PageStartEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_PrintAbortedEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_PrintBeginEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_PrintEndEventHandler();

    /// <summary>
    /// PageNo is a plain int passed by value, the only numeric-only argument apart from ErrorID
    /// below.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IGridppReportEvents_PrintPageEventHandler([In] int PageNo);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_ProcessBeginEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_ProcessEndEventHandler();

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_ProcessRecordEventHandler();

    /// <summary>
    /// Carries a numeric error ID and its BSTR message as two separate [In] values, ID first, as
    /// RuntimeError does on the interface.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IGridppReportEvents_RuntimeErrorEventHandler([In] int ErrorID, [In, MarshalAs(UnmanagedType.BStr)] string ErrorMsg);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_SectionFormatEventHandler([MarshalAs(UnmanagedType.Interface), In] IGRSection pSender);

    /// <summary>
    /// The designer argument is typed only as object and marshaled as IDispatch. A handler
    /// therefore reaches its members through late binding or a cast, unlike the other delegates,
    /// whose arguments have interface types.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IGridppReportEvents_ShowDesignerWndEventHandler([In, MarshalAs(UnmanagedType.IDispatch)] object pDesigner);

    /// <summary>
    /// GRPrintViewer is passed as a COM interface pointer (UnmanagedType.Interface), the same way
    /// as the interface-typed parameters elsewhere in this file.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IGridppReportEvents_ShowPreviewWndEventHandler([MarshalAs(UnmanagedType.Interface), In] GRPrintViewer pPrintViewer);

    [ComVisible(false)]
    public delegate void _IGridppReportEvents_TextBoxGetDisplayTextEventHandler([MarshalAs(UnmanagedType.Interface), In] IGRTextBox pSender);

}
