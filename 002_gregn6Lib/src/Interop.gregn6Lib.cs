#pragma warning disable 1591

namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// GRAlignColumnStyle
    /// </summary>
    [GuidAttribute("A9684343-169F-4FA3-AA8C-1D9D09224E24")]
    public enum GRAlignColumnStyle
    {
        
        /// <summary>
        /// gracsLeft = 1
        /// </summary>
        gracsLeft = 1,
        
        /// <summary>
        /// gracsRight = 2
        /// </summary>
        gracsRight = 2,
        
        /// <summary>
        /// gracsBoth = 3
        /// </summary>
        gracsBoth = 3,
    }
    
    /// <summary>
    /// GRAnchorStyles
    /// </summary>
    [GuidAttribute("CC0F0DB7-E7CE-4625-9636-2539CD1D8A0B")]
    public enum GRAnchorStyles
    {
        
        /// <summary>
        /// grasLeft = 1
        /// </summary>
        grasLeft = 1,
        
        /// <summary>
        /// grasTop = 2
        /// </summary>
        grasTop = 2,
        
        /// <summary>
        /// grasRight = 4
        /// </summary>
        grasRight = 4,
        
        /// <summary>
        /// grasBottom = 8
        /// </summary>
        grasBottom = 8,
    }
    
    /// <summary>
    /// GRBackStyle
    /// </summary>
    [GuidAttribute("35AE9572-D5B1-44FF-AF1D-E1E4559FEB72")]
    public enum GRBackStyle
    {
        
        /// <summary>
        /// grbkNormal = 1
        /// </summary>
        grbkNormal = 1,
        
        /// <summary>
        /// grbkTransparent = 2
        /// </summary>
        grbkTransparent = 2,
    }
    
    /// <summary>
    /// GRBarcodeCaptionPosition
    /// </summary>
    [GuidAttribute("A8535991-3CE1-4ED6-89A4-1C999A9C3AC0")]
    public enum GRBarcodeCaptionPosition
    {
        
        /// <summary>
        /// grbcpNone = 1
        /// </summary>
        grbcpNone = 1,
        
        /// <summary>
        /// grbcpAbove = 2
        /// </summary>
        grbcpAbove = 2,
        
        /// <summary>
        /// grbcpBelow = 3
        /// </summary>
        grbcpBelow = 3,
    }
    
    /// <summary>
    /// GRBarcodeDirection
    /// </summary>
    [GuidAttribute("EA08717C-5C9B-460A-BEC9-EBBB11408BAD")]
    public enum GRBarcodeDirection
    {
        
        /// <summary>
        /// grbdLeftToRight = 1
        /// </summary>
        grbdLeftToRight = 1,
        
        /// <summary>
        /// grbdRightToLeft = 2
        /// </summary>
        grbdRightToLeft = 2,
        
        /// <summary>
        /// grbdTopToBottom = 3
        /// </summary>
        grbdTopToBottom = 3,
        
        /// <summary>
        /// grbdBottomToTop = 4
        /// </summary>
        grbdBottomToTop = 4,
    }
    
    /// <summary>
    /// GRBarcodeType
    /// </summary>
    [GuidAttribute("F2E2EA63-9780-41F2-B51B-6650B6549310")]
    public enum GRBarcodeType
    {
        
        /// <summary>
        /// grbtCode25Intlv = 1
        /// </summary>
        grbtCode25Intlv = 1,
        
        /// <summary>
        /// grbtCode25Ind = 2
        /// </summary>
        grbtCode25Ind = 2,
        
        /// <summary>
        /// grbtCode25Matrix = 3
        /// </summary>
        grbtCode25Matrix = 3,
        
        /// <summary>
        /// grbtCode39 = 4
        /// </summary>
        grbtCode39 = 4,
        
        /// <summary>
        /// grbtCode39X = 5
        /// </summary>
        grbtCode39X = 5,
        
        /// <summary>
        /// grbtCode128A = 6
        /// </summary>
        grbtCode128A = 6,
        
        /// <summary>
        /// grbtCode128B = 7
        /// </summary>
        grbtCode128B = 7,
        
        /// <summary>
        /// grbtCode128C = 8
        /// </summary>
        grbtCode128C = 8,
        
        /// <summary>
        /// grbtCode93 = 9
        /// </summary>
        grbtCode93 = 9,
        
        /// <summary>
        /// grbtCode93X = 10
        /// </summary>
        grbtCode93X = 10,
        
        /// <summary>
        /// grbtCodeMSI = 11
        /// </summary>
        grbtCodeMSI = 11,
        
        /// <summary>
        /// grbtCodePostNet = 12
        /// </summary>
        grbtCodePostNet = 12,
        
        /// <summary>
        /// grbtCodeCodabar = 13
        /// </summary>
        grbtCodeCodabar = 13,
        
        /// <summary>
        /// grbtCodeEAN8 = 14
        /// </summary>
        grbtCodeEAN8 = 14,
        
        /// <summary>
        /// grbtCodeEAN13 = 15
        /// </summary>
        grbtCodeEAN13 = 15,
        
        /// <summary>
        /// grbtCodeUPC_A = 16
        /// </summary>
        grbtCodeUPC_A = 16,
        
        /// <summary>
        /// grbtCodeUPC_E0 = 17
        /// </summary>
        grbtCodeUPC_E0 = 17,
        
        /// <summary>
        /// grbtCodeUPC_E1 = 18
        /// </summary>
        grbtCodeUPC_E1 = 18,
        
        /// <summary>
        /// grbtCodeUPC_Supp2 = 19
        /// </summary>
        grbtCodeUPC_Supp2 = 19,
        
        /// <summary>
        /// grbtCodeUPC_Supp5 = 20
        /// </summary>
        grbtCodeUPC_Supp5 = 20,
        
        /// <summary>
        /// grbtCodeEAN128A = 21
        /// </summary>
        grbtCodeEAN128A = 21,
        
        /// <summary>
        /// grbtCodeEAN128B = 22
        /// </summary>
        grbtCodeEAN128B = 22,
        
        /// <summary>
        /// grbtCodeEAN128C = 23
        /// </summary>
        grbtCodeEAN128C = 23,
        
        /// <summary>
        /// grbtCode128Auto = 24
        /// </summary>
        grbtCode128Auto = 24,
        
        /// <summary>
        /// grbtPDF417 = 50
        /// </summary>
        grbtPDF417 = 50,
        
        /// <summary>
        /// grbtQRCode = 51
        /// </summary>
        grbtQRCode = 51,
        
        /// <summary>
        /// grbtDataMatrix = 52
        /// </summary>
        grbtDataMatrix = 52,
    }
    
    /// <summary>
    /// GRBorderStyles
    /// </summary>
    [GuidAttribute("132FDE21-7F91-4210-9F24-89296F70727B")]
    public enum GRBorderStyles
    {
        
        /// <summary>
        /// grbsDrawLeft = 1
        /// </summary>
        grbsDrawLeft = 1,
        
        /// <summary>
        /// grbsDrawTop = 2
        /// </summary>
        grbsDrawTop = 2,
        
        /// <summary>
        /// grbsDrawRight = 4
        /// </summary>
        grbsDrawRight = 4,
        
        /// <summary>
        /// grbsDrawBottom = 8
        /// </summary>
        grbsDrawBottom = 8,
    }
    
    /// <summary>
    /// GRCenterStyle
    /// </summary>
    [GuidAttribute("6824D157-008C-4011-AC18-DD06F93D7F30")]
    public enum GRCenterStyle
    {
        
        /// <summary>
        /// grcsNone = 0
        /// </summary>
        grcsNone = 0,
        
        /// <summary>
        /// grcsHorizontal = 1
        /// </summary>
        grcsHorizontal = 1,
        
        /// <summary>
        /// grcsVertical = 2
        /// </summary>
        grcsVertical = 2,
        
        /// <summary>
        /// grcsBoth = 3
        /// </summary>
        grcsBoth = 3,
    }
    
    /// <summary>
    /// GRChartType
    /// </summary>
    [GuidAttribute("13B14F32-370D-44B3-B601-56FA540622FD")]
    public enum GRChartType
    {
        
        /// <summary>
        /// grctBarChart = 1
        /// </summary>
        grctBarChart = 1,
        
        /// <summary>
        /// grctPieChart = 2
        /// </summary>
        grctPieChart = 2,
        
        /// <summary>
        /// grctLineChart = 3
        /// </summary>
        grctLineChart = 3,
        
        /// <summary>
        /// grctStackedBarChart = 4
        /// </summary>
        grctStackedBarChart = 4,
        
        /// <summary>
        /// grctXYScatterChart = 5
        /// </summary>
        grctXYScatterChart = 5,
        
        /// <summary>
        /// grctXYLineChart = 6
        /// </summary>
        grctXYLineChart = 6,
        
        /// <summary>
        /// grctCurveLineChart = 7
        /// </summary>
        grctCurveLineChart = 7,
        
        /// <summary>
        /// grctXYCurveLineChart = 8
        /// </summary>
        grctXYCurveLineChart = 8,
        
        /// <summary>
        /// grctBubble = 9
        /// </summary>
        grctBubble = 9,
        
        /// <summary>
        /// grctStackedBar100Chart = 10
        /// </summary>
        grctStackedBar100Chart = 10,
        
        /// <summary>
        /// grctColumnChart = 11
        /// </summary>
        grctColumnChart = 11,
        
        /// <summary>
        /// grctStackedColumnChart = 12
        /// </summary>
        grctStackedColumnChart = 12,
        
        /// <summary>
        /// grctStackedColumn100Chart = 13
        /// </summary>
        grctStackedColumn100Chart = 13,
        
        /// <summary>
        /// grctStepBarChart = 14
        /// </summary>
        grctStepBarChart = 14,
    }
    
    /// <summary>
    /// GRCollateKind
    /// </summary>
    [GuidAttribute("B32A741E-6B5A-4B11-829D-79740831615F")]
    public enum GRCollateKind
    {
        
        /// <summary>
        /// grckDefault = 0
        /// </summary>
        grckDefault = 0,
        
        /// <summary>
        /// grckCollate = 1
        /// </summary>
        grckCollate = 1,
        
        /// <summary>
        /// grckNotCollate = 2
        /// </summary>
        grckNotCollate = 2,
    }
    
    /// <summary>
    /// GRColumnPrintAdaptMethod
    /// </summary>
    [GuidAttribute("9F918AEE-5C34-4EC7-BA4D-829588964D93")]
    public enum GRColumnPrintAdaptMethod
    {
        
        /// <summary>
        /// grcpamDiscard = 1
        /// </summary>
        grcpamDiscard = 1,
        
        /// <summary>
        /// grcpamWrap = 2
        /// </summary>
        grcpamWrap = 2,
        
        /// <summary>
        /// grcpamResizeToFit = 3
        /// </summary>
        grcpamResizeToFit = 3,
        
        /// <summary>
        /// grcpamShrinkToFit = 4
        /// </summary>
        grcpamShrinkToFit = 4,
        
        /// <summary>
        /// grcpamToNewPage = 5
        /// </summary>
        grcpamToNewPage = 5,
        
        /// <summary>
        /// grcpamToNewPageEx = 6
        /// </summary>
        grcpamToNewPageEx = 6,
        
        /// <summary>
        /// grcpamToNewPageRFC = 7
        /// </summary>
        grcpamToNewPageRFC = 7,
        
        /// <summary>
        /// grcpamToNewPageRFCEx = 8
        /// </summary>
        grcpamToNewPageRFCEx = 8,
        
        /// <summary>
        /// grcpamWrapExcludeGroup = 9
        /// </summary>
        grcpamWrapExcludeGroup = 9,
    }
    
    /// <summary>
    /// GRControlType
    /// </summary>
    [GuidAttribute("894581CD-48E7-4FD0-9184-7E8BD1563BE0")]
    public enum GRControlType
    {
        
        /// <summary>
        /// grctStaticBox = 1
        /// </summary>
        grctStaticBox = 1,
        
        /// <summary>
        /// grctShapeBox = 2
        /// </summary>
        grctShapeBox = 2,
        
        /// <summary>
        /// grctSystemVarBox = 3
        /// </summary>
        grctSystemVarBox = 3,
        
        /// <summary>
        /// grctFieldBox = 4
        /// </summary>
        grctFieldBox = 4,
        
        /// <summary>
        /// grctSummaryBox = 5
        /// </summary>
        grctSummaryBox = 5,
        
        /// <summary>
        /// grctRichTextBox = 6
        /// </summary>
        grctRichTextBox = 6,
        
        /// <summary>
        /// grctPictureBox = 7
        /// </summary>
        grctPictureBox = 7,
        
        /// <summary>
        /// grctMemoBox = 8
        /// </summary>
        grctMemoBox = 8,
        
        /// <summary>
        /// grctSubReport = 9
        /// </summary>
        grctSubReport = 9,
        
        /// <summary>
        /// grctLine = 10
        /// </summary>
        grctLine = 10,
        
        /// <summary>
        /// grctChart = 11
        /// </summary>
        grctChart = 11,
        
        /// <summary>
        /// grctBarcode = 12
        /// </summary>
        grctBarcode = 12,
        
        /// <summary>
        /// grctFreeGrid = 13
        /// </summary>
        grctFreeGrid = 13,
    }
    
    /// <summary>
    /// GRDisplayCursor
    /// </summary>
    [GuidAttribute("4E540578-5C41-40AC-95D8-898F511F7D19")]
    public enum GRDisplayCursor
    {
        
        /// <summary>
        /// grdcDefault = 0
        /// </summary>
        grdcDefault = 0,
        
        /// <summary>
        /// grdcArrow = 1
        /// </summary>
        grdcArrow = 1,
        
        /// <summary>
        /// grdcMagnify = 2
        /// </summary>
        grdcMagnify = 2,
        
        /// <summary>
        /// grdcFinger = 3
        /// </summary>
        grdcFinger = 3,
        
        /// <summary>
        /// grdcAffirm = 4
        /// </summary>
        grdcAffirm = 4,
        
        /// <summary>
        /// grdcNegative = 5
        /// </summary>
        grdcNegative = 5,
    }
    
    /// <summary>
    /// GRDisplayViewerClass
    /// </summary>
    [ComImport]
    [ComSourceInterfaces("gregn6Lib._IGRDisplayViewerEvents\0\0")]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("1B5EA181-A38D-4F42-88B2-6AF74CF6D6C0")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class GRDisplayViewerClass : IGRDisplayViewer, gregn6Lib.GRDisplayViewer, _IGRDisplayViewerEvents_Event
    {
        
        /// <summary>
        /// QuickRefresh
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x14)]
        public virtual extern void QuickRefresh();
        
        /// <summary>
        /// Refresh
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x15)]
        public virtual extern void Refresh();
        
        /// <summary>
        /// Start
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x16)]
        public virtual extern void Start();
        
        /// <summary>
        /// Stop
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x17)]
        public virtual extern void Stop();
        
        /// <summary>
        /// GetControlFromPos
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x18)]
        public virtual extern IGRControl GetControlFromPos([In] int xPos, [In] int yPos);
        
        /// <summary>
        /// GetSectionFromPos
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x19)]
        public virtual extern IGRSection GetSectionFromPos([In] int xPos, [In] int yPos);
        
        /// <summary>
        /// GetContentCellFromPos
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x1A)]
        public virtual extern IGRColumnContentCell GetContentCellFromPos([In] int xPos, [In] int yPos);
        
        /// <summary>
        /// GetTitleCellFromPos
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x1B)]
        public virtual extern IGRColumnTitleCell GetTitleCellFromPos([In] int xPos, [In] int yPos);
        
        /// <summary>
        /// PostColumnLayout
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1C)]
        public virtual extern void PostColumnLayout();
        
        /// <summary>
        /// ResizeColumnToFitPage
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1D)]
        public virtual extern void ResizeColumnToFitPage();
        
        /// <summary>
        /// ResizeColumnToFit
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1E)]
        public virtual extern void ResizeColumnToFit();
        
        /// <summary>
        /// ResizeColumnToFitText
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x1F)]
        public virtual extern void ResizeColumnToFitText();
        
        /// <summary>
        /// NextPage
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x23)]
        public virtual extern void NextPage();
        
        /// <summary>
        /// PriorPage
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x24)]
        public virtual extern void PriorPage();
        
        /// <summary>
        /// FirstPage
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x25)]
        public virtual extern void FirstPage();
        
        /// <summary>
        /// LastPage
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x26)]
        public virtual extern void LastPage();
        
        /// <summary>
        /// GetColumnVisible
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(40)]
        public virtual extern bool GetColumnVisible([In] [MarshalAs(UnmanagedType.BStr)] string ColumnName);
        
        /// <summary>
        /// SetColumnVisible
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x29)]
        public virtual extern void SetColumnVisible([In] [MarshalAs(UnmanagedType.BStr)] string ColumnName, [In] bool Visible);
        
        /// <summary>
        /// UpdateColumnView
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x2A)]
        public virtual extern void UpdateColumnView();
        
        /// <summary>
        /// UpdateSelCell
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x2B)]
        public virtual extern void UpdateSelCell();
        
        /// <summary>
        /// UpdateSelRow
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x2C)]
        public virtual extern void UpdateSelRow();
        
        /// <summary>
        /// UpdateControl
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x2D)]
        public virtual extern void UpdateControl([In] [MarshalAs(UnmanagedType.Interface)] IGRControl pControl);
        
        /// <summary>
        /// UpdateViewer
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x2E)]
        public virtual extern void UpdateViewer();
        
        /// <summary>
        /// LockUpdate
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x2F)]
        public virtual extern void LockUpdate();
        
        /// <summary>
        /// UnlockUpdate
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x30)]
        public virtual extern void UnlockUpdate();
        
        /// <summary>
        /// GetSelRowCellText
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x31)]
        public virtual extern string GetSelRowCellText([In] int ColumnIndex);
        
        /// <summary>
        /// Search
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(50)]
        public virtual extern bool Search([In] [MarshalAs(UnmanagedType.BStr)] string Text, [In] bool CaseSensitive, [In] bool WholeWord, [In] bool ToUp, [In] bool FromSelection, [In] bool ShowDlg, [In] bool ShowMsg);
        
        /// <summary>
        /// SearchAgain
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x33)]
        public virtual extern bool SearchAgain([In] bool ShowMsg);
        
        /// <summary>
        /// ShowColumnVisibleDlg
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x34)]
        public virtual extern void ShowColumnVisibleDlg();
        
        /// <summary>
        /// UpdateLanguage
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x35)]
        public virtual extern void UpdateLanguage();
        
        /// <summary>
        /// UpdateUI
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x36)]
        public virtual extern void UpdateUI();
        
        /// <summary>
        /// AddToolbarControl
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x37)]
        public virtual extern void AddToolbarControl([In] [ComAliasName("gregn6Lib.GRToolControlType2")] GRToolControlType2 ControlType);
        
        /// <summary>
        /// AddToolbarCustomButton
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x38)]
        public virtual extern void AddToolbarCustomButton([In] int BtnID, [In] [MarshalAs(UnmanagedType.BStr)] string BtnFileName, [In] [MarshalAs(UnmanagedType.BStr)] string TooltipText);
        
        /// <summary>
        /// RemoveToolbarControl
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x39)]
        public virtual extern void RemoveToolbarControl([In] [ComAliasName("gregn6Lib.GRToolControlType2")] GRToolControlType2 ControlType);
        
        /// <summary>
        /// ResetToolbarContent
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x3A)]
        public virtual extern void ResetToolbarContent();
        
        /// <summary>
        /// UpdateToolbar
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x3B)]
        public virtual extern void UpdateToolbar();
        
        /// <summary>
        /// DoToolbarCommand
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x3C)]
        public virtual extern void DoToolbarCommand([In] [ComAliasName("gregn6Lib.GRToolControlType2")] GRToolControlType2 ControlType);
        
        /// <summary>
        /// GetOptionValue
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x41)]
        public virtual extern bool GetOptionValue([In] [ComAliasName("gregn6Lib.GRDisplayViewerOption")] GRDisplayViewerOption Option);
        
        /// <summary>
        /// SetOptionValue
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x42)]
        public virtual extern void SetOptionValue([In] [ComAliasName("gregn6Lib.GRDisplayViewerOption")] GRDisplayViewerOption Option, [In] bool newVal);
    }
    
    /// <summary>
    /// GRDisplayViewerOption
    /// </summary>
    [GuidAttribute("98089796-5663-4A1E-90B4-6930C43AA68F")]
    public enum GRDisplayViewerOption
    {
        
        /// <summary>
        /// grdvoShowContentMenu = 1
        /// </summary>
        grdvoShowContentMenu = 1,
    }
    
    /// <summary>
    /// GRDocType
    /// </summary>
    [GuidAttribute("6ED1F144-A6AE-475D-AAF3-C7E4EE2F2B18")]
    public enum GRDocType
    {
        
        /// <summary>
        /// grdtObject = 1
        /// </summary>
        grdtObject = 1,
        
        /// <summary>
        /// grdtJSON = 2
        /// </summary>
        grdtJSON = 2,
    }
    
    /// <summary>
    /// GRDockStyle
    /// </summary>
    [GuidAttribute("A3081B46-DDE5-4EF5-B425-A1FDEDCD4489")]
    public enum GRDockStyle
    {
        
        /// <summary>
        /// grdsNone = 0
        /// </summary>
        grdsNone = 0,
        
        /// <summary>
        /// grdsLeft = 1
        /// </summary>
        grdsLeft = 1,
        
        /// <summary>
        /// grdsTop = 2
        /// </summary>
        grdsTop = 2,
        
        /// <summary>
        /// grdsRight = 3
        /// </summary>
        grdsRight = 3,
        
        /// <summary>
        /// grdsBottom = 4
        /// </summary>
        grdsBottom = 4,
        
        /// <summary>
        /// grdsFill = 5
        /// </summary>
        grdsFill = 5,
    }
    
    /// <summary>
    /// GRDtmxEncoding
    /// </summary>
    [GuidAttribute("FC8515EE-102E-4CCE-B8C3-ABAADA8DD5BE")]
    public enum GRDtmxEncoding
    {
        
        /// <summary>
        /// grdtmxeAuto = 2
        /// </summary>
        grdtmxeAuto = 2,
        
        /// <summary>
        /// grdtmxeAscii = 3
        /// </summary>
        grdtmxeAscii = 3,
        
        /// <summary>
        /// grdtmxeC40 = 4
        /// </summary>
        grdtmxeC40 = 4,
        
        /// <summary>
        /// grdtmxeText = 5
        /// </summary>
        grdtmxeText = 5,
        
        /// <summary>
        /// grdtmxeX12 = 6
        /// </summary>
        grdtmxeX12 = 6,
        
        /// <summary>
        /// grdtmxeEdifact = 7
        /// </summary>
        grdtmxeEdifact = 7,
        
        /// <summary>
        /// grdtmxeBase256 = 8
        /// </summary>
        grdtmxeBase256 = 8,
    }
    
    /// <summary>
    /// GRDtmxMatrixSize
    /// </summary>
    [GuidAttribute("F7466F50-3692-4D93-8CCF-CF2B1BDFF898")]
    public enum GRDtmxMatrixSize
    {
        
        /// <summary>
        /// grdtmxmsAuto = 2
        /// </summary>
        grdtmxmsAuto = 2,
        
        /// <summary>
        /// grdtmxms10x10 = 4
        /// </summary>
        grdtmxms10x10 = 4,
        
        /// <summary>
        /// grdtmxms12x12 = 5
        /// </summary>
        grdtmxms12x12 = 5,
        
        /// <summary>
        /// grdtmxms14x14 = 6
        /// </summary>
        grdtmxms14x14 = 6,
        
        /// <summary>
        /// grdtmxms16x16 = 7
        /// </summary>
        grdtmxms16x16 = 7,
        
        /// <summary>
        /// grdtmxms18x18 = 8
        /// </summary>
        grdtmxms18x18 = 8,
        
        /// <summary>
        /// grdtmxms20x20 = 9
        /// </summary>
        grdtmxms20x20 = 9,
        
        /// <summary>
        /// grdtmxms22x22 = 10
        /// </summary>
        grdtmxms22x22 = 10,
        
        /// <summary>
        /// grdtmxms24x24 = 11
        /// </summary>
        grdtmxms24x24 = 11,
        
        /// <summary>
        /// grdtmxms26x26 = 12
        /// </summary>
        grdtmxms26x26 = 12,
        
        /// <summary>
        /// grdtmxms32x32 = 13
        /// </summary>
        grdtmxms32x32 = 13,
        
        /// <summary>
        /// grdtmxms36x36 = 14
        /// </summary>
        grdtmxms36x36 = 14,
        
        /// <summary>
        /// grdtmxms40x40 = 15
        /// </summary>
        grdtmxms40x40 = 15,
        
        /// <summary>
        /// grdtmxms44x44 = 16
        /// </summary>
        grdtmxms44x44 = 16,
        
        /// <summary>
        /// grdtmxms48x48 = 17
        /// </summary>
        grdtmxms48x48 = 17,
        
        /// <summary>
        /// grdtmxms52x52 = 18
        /// </summary>
        grdtmxms52x52 = 18,
        
        /// <summary>
        /// grdtmxms64x64 = 19
        /// </summary>
        grdtmxms64x64 = 19,
        
        /// <summary>
        /// grdtmxms72x72 = 20
        /// </summary>
        grdtmxms72x72 = 20,
        
        /// <summary>
        /// grdtmxms80x80 = 21
        /// </summary>
        grdtmxms80x80 = 21,
        
        /// <summary>
        /// grdtmxms88x88 = 22
        /// </summary>
        grdtmxms88x88 = 22,
        
        /// <summary>
        /// grdtmxms96x96 = 23
        /// </summary>
        grdtmxms96x96 = 23,
        
        /// <summary>
        /// grdtmxms104x104 = 24
        /// </summary>
        grdtmxms104x104 = 24,
        
        /// <summary>
        /// grdtmxms120x120 = 25
        /// </summary>
        grdtmxms120x120 = 25,
        
        /// <summary>
        /// grdtmxms132x132 = 26
        /// </summary>
        grdtmxms132x132 = 26,
        
        /// <summary>
        /// grdtmxms144x144 = 27
        /// </summary>
        grdtmxms144x144 = 27,
        
        /// <summary>
        /// grdtmxms8x18 = 28
        /// </summary>
        grdtmxms8x18 = 28,
        
        /// <summary>
        /// grdtmxms8x32 = 29
        /// </summary>
        grdtmxms8x32 = 29,
        
        /// <summary>
        /// grdtmxms12x26 = 30
        /// </summary>
        grdtmxms12x26 = 30,
        
        /// <summary>
        /// grdtmxms12x36 = 31
        /// </summary>
        grdtmxms12x36 = 31,
        
        /// <summary>
        /// grdtmxms16x36 = 32
        /// </summary>
        grdtmxms16x36 = 32,
        
        /// <summary>
        /// grdtmxms16x48 = 33
        /// </summary>
        grdtmxms16x48 = 33,
    }
    
    /// <summary>
    /// GRDuplexKind
    /// </summary>
    [GuidAttribute("98EB2E1C-D193-4649-853F-0796CB030D40")]
    public enum GRDuplexKind
    {
        
        /// <summary>
        /// grdkDefault = 0
        /// </summary>
        grdkDefault = 0,
        
        /// <summary>
        /// grdkSimplex = 1
        /// </summary>
        grdkSimplex = 1,
        
        /// <summary>
        /// grdkHorizontal = 3
        /// </summary>
        grdkHorizontal = 3,
        
        /// <summary>
        /// grdkVertical = 2
        /// </summary>
        grdkVertical = 2,
    }
    
    /// <summary>
    /// GRExportImageType
    /// </summary>
    [GuidAttribute("C2883B98-3A72-4A6B-8D40-3EAC694A52CA")]
    public enum GRExportImageType
    {
        
        /// <summary>
        /// greitBMP = 1
        /// </summary>
        greitBMP = 1,
        
        /// <summary>
        /// greitPNG = 2
        /// </summary>
        greitPNG = 2,
        
        /// <summary>
        /// greitJPEG = 3
        /// </summary>
        greitJPEG = 3,
        
        /// <summary>
        /// greitGIF = 4
        /// </summary>
        greitGIF = 4,
        
        /// <summary>
        /// greitTIFF = 5
        /// </summary>
        greitTIFF = 5,
    }
    
    /// <summary>
    /// GRExportType
    /// </summary>
    [GuidAttribute("F28567EB-0F37-4701-A474-2FCB2DC353DD")]
    public enum GRExportType
    {
        
        /// <summary>
        /// gretXLS = 1
        /// </summary>
        gretXLS = 1,
        
        /// <summary>
        /// gretTXT = 2
        /// </summary>
        gretTXT = 2,
        
        /// <summary>
        /// gretHTM = 3
        /// </summary>
        gretHTM = 3,
        
        /// <summary>
        /// gretRTF = 4
        /// </summary>
        gretRTF = 4,
        
        /// <summary>
        /// gretPDF = 5
        /// </summary>
        gretPDF = 5,
        
        /// <summary>
        /// gretCSV = 6
        /// </summary>
        gretCSV = 6,
        
        /// <summary>
        /// gretIMG = 7
        /// </summary>
        gretIMG = 7,
    }
    
    /// <summary>
    /// GRFieldType
    /// </summary>
    [GuidAttribute("6E67E792-F184-4E77-B5A4-8AD9ABDF774F")]
    public enum GRFieldType
    {
        
        /// <summary>
        /// grftString = 1
        /// </summary>
        grftString = 1,
        
        /// <summary>
        /// grftInteger = 2
        /// </summary>
        grftInteger = 2,
        
        /// <summary>
        /// grftFloat = 3
        /// </summary>
        grftFloat = 3,
        
        /// <summary>
        /// grftCurrency = 4
        /// </summary>
        grftCurrency = 4,
        
        /// <summary>
        /// grftBoolean = 5
        /// </summary>
        grftBoolean = 5,
        
        /// <summary>
        /// grftDateTime = 6
        /// </summary>
        grftDateTime = 6,
        
        /// <summary>
        /// grftBinary = 7
        /// </summary>
        grftBinary = 7,
    }
    
    /// <summary>
    /// GRGrpKpTogetherStyle
    /// </summary>
    [GuidAttribute("C05ACBDB-C2F8-4D02-AD46-55B9061BDF89")]
    public enum GRGrpKpTogetherStyle
    {
        
        /// <summary>
        /// grgktsNone = 1
        /// </summary>
        grgktsNone = 1,
        
        /// <summary>
        /// grgktsFirstDetail = 2
        /// </summary>
        grgktsFirstDetail = 2,
        
        /// <summary>
        /// grgktsAll = 3
        /// </summary>
        grgktsAll = 3,
    }
    
    /// <summary>
    /// GRLineType
    /// </summary>
    [GuidAttribute("7804DD94-1861-4232-87EF-39037B418CF2")]
    public enum GRLineType
    {
        
        /// <summary>
        /// grltTopLeftToBottomRight = 0
        /// </summary>
        grltTopLeftToBottomRight = 0,
        
        /// <summary>
        /// grltBottomLeftToTopRight = 1
        /// </summary>
        grltBottomLeftToTopRight = 1,
        
        /// <summary>
        /// grltTopLeftToTopRight = 2
        /// </summary>
        grltTopLeftToTopRight = 2,
        
        /// <summary>
        /// grltMiddleLeftToMiddleRight = 3
        /// </summary>
        grltMiddleLeftToMiddleRight = 3,
        
        /// <summary>
        /// grltBottomLeftToBottomRight = 4
        /// </summary>
        grltBottomLeftToBottomRight = 4,
        
        /// <summary>
        /// grltTopLeftToBottomLeft = 5
        /// </summary>
        grltTopLeftToBottomLeft = 5,
        
        /// <summary>
        /// grltTopCenterToBottomCenter = 6
        /// </summary>
        grltTopCenterToBottomCenter = 6,
        
        /// <summary>
        /// grltTopRightToBottomRight = 7
        /// </summary>
        grltTopRightToBottomRight = 7,
    }
    
    /// <summary>
    /// GRMouseButton
    /// </summary>
    [GuidAttribute("14143D7A-5315-4B64-8B07-99A2B79D4BFE")]
    public enum GRMouseButton
    {
        
        /// <summary>
        /// grmbLeft = 1
        /// </summary>
        grmbLeft = 1,
        
        /// <summary>
        /// grmbRight = 2
        /// </summary>
        grmbRight = 2,
        
        /// <summary>
        /// grmbMiddle = 3
        /// </summary>
        grmbMiddle = 3,
    }
    
    /// <summary>
    /// GRNewPageColumnStyle
    /// </summary>
    [GuidAttribute("FADD92D3-6351-4088-B14F-AD4EB326722D")]
    public enum GRNewPageColumnStyle
    {
        
        /// <summary>
        /// grncsNone = 1
        /// </summary>
        grncsNone = 1,
        
        /// <summary>
        /// grncsBefore = 2
        /// </summary>
        grncsBefore = 2,
        
        /// <summary>
        /// grncsAfter = 3
        /// </summary>
        grncsAfter = 3,
        
        /// <summary>
        /// grncsBeforeAfter = 4
        /// </summary>
        grncsBeforeAfter = 4,
    }
    
    /// <summary>
    /// GRNewPageStyle
    /// </summary>
    [GuidAttribute("0B1C4720-6C96-4FBA-BD8E-AFB487A94638")]
    public enum GRNewPageStyle
    {
        
        /// <summary>
        /// grnpsNone = 1
        /// </summary>
        grnpsNone = 1,
        
        /// <summary>
        /// grnpsBefore = 2
        /// </summary>
        grnpsBefore = 2,
        
        /// <summary>
        /// grnpsAfter = 3
        /// </summary>
        grnpsAfter = 3,
        
        /// <summary>
        /// grnpsBeforeAfter = 4
        /// </summary>
        grnpsBeforeAfter = 4,
    }

    /// <summary>
    /// GROCGroupHeaderVAlign
    /// </summary>
    [GuidAttribute("0B950C08-D99A-4A90-9D8B-E8A0DCF6D11B")]
    public enum GROCGroupHeaderVAlign
    {
        
        /// <summary>
        /// grbaTop = 1
        /// </summary>
        grbaTop = 1,
        
        /// <summary>
        /// grbaBottom = 2
        /// </summary>
        grbaBottom = 2,
        
        /// <summary>
        /// grbaMiddle = 3
        /// </summary>
        grbaMiddle = 3,
    }
    
    /// <summary>
    /// GRPageColumnDirection
    /// </summary>
    [GuidAttribute("8F30B065-CE80-49C2-9898-D1C67BBF4C11")]
    public enum GRPageColumnDirection
    {
        /// <summary>
        /// grpcdDownAcross = 1
        /// </summary>
        grpcdDownAcross = 1,
        
        /// <summary>
        /// grpcdAcrossDown = 2
        /// </summary>
        grpcdAcrossDown = 2,
        
        /// <summary>
        /// grpcdDownAcrossEqual = 3
        /// </summary>
        grpcdDownAcrossEqual = 3,
    }
    
    /// <summary>
    /// GRPaperKind
    /// </summary>
    [GuidAttribute("C1FC7BFF-5097-450D-BBC2-745BF46B478F")]
    public enum GRPaperKind
    {
        
        /// <summary>
        /// grpkDefault = 255
        /// </summary>
        grpkDefault = 255,
        
        /// <summary>
        /// grpkCustom = 256
        /// </summary>
        grpkCustom = 256,
        
        /// <summary>
        /// grpkLetter = 1
        /// </summary>
        grpkLetter = 1,
        
        /// <summary>
        /// grpkLegal = 5
        /// </summary>
        grpkLegal = 5,
        
        /// <summary>
        /// grpk10X14 = 16
        /// </summary>
        grpk10X14 = 16,
        
        /// <summary>
        /// grpk11X17 = 17
        /// </summary>
        grpk11X17 = 17,
        
        /// <summary>
        /// grpk12X11 = 90
        /// </summary>
        grpk12X11 = 90,
        
        /// <summary>
        /// grpkA3 = 8
        /// </summary>
        grpkA3 = 8,
        
        /// <summary>
        /// grpkA4 = 9
        /// </summary>
        grpkA4 = 9,
        
        /// <summary>
        /// grpkA4Small = 10
        /// </summary>
        grpkA4Small = 10,
        
        /// <summary>
        /// grpkA5 = 11
        /// </summary>
        grpkA5 = 11,
        
        /// <summary>
        /// grpkA6 = 70
        /// </summary>
        grpkA6 = 70,
        
        /// <summary>
        /// grpkB4 = 12
        /// </summary>
        grpkB4 = 12,
        
        /// <summary>
        /// grpkB5 = 13
        /// </summary>
        grpkB5 = 13,
        
        /// <summary>
        /// grpkB6 = 88
        /// </summary>
        grpkB6 = 88,
        
        /// <summary>
        /// grpkCSheet = 24
        /// </summary>
        grpkCSheet = 24,
        
        /// <summary>
        /// grpkDSheet = 25
        /// </summary>
        grpkDSheet = 25,
        
        /// <summary>
        /// grpkEnvelope9 = 19
        /// </summary>
        grpkEnvelope9 = 19,
        
        /// <summary>
        /// grpkEnvelope10 = 20
        /// </summary>
        grpkEnvelope10 = 20,
        
        /// <summary>
        /// grpkEnvelope11 = 21
        /// </summary>
        grpkEnvelope11 = 21,
        
        /// <summary>
        /// grpkEnvelope12 = 22
        /// </summary>
        grpkEnvelope12 = 22,
        
        /// <summary>
        /// grpkEnvelope14 = 23
        /// </summary>
        grpkEnvelope14 = 23,
        
        /// <summary>
        /// grpkEnvelopeC5 = 28
        /// </summary>
        grpkEnvelopeC5 = 28,
        
        /// <summary>
        /// grpkEnvelopeC3 = 29
        /// </summary>
        grpkEnvelopeC3 = 29,
        
        /// <summary>
        /// grpkEnvelopeC4 = 30
        /// </summary>
        grpkEnvelopeC4 = 30,
        
        /// <summary>
        /// grpkEnvelopeC6 = 31
        /// </summary>
        grpkEnvelopeC6 = 31,
        
        /// <summary>
        /// grpkEnvelopeC65 = 32
        /// </summary>
        grpkEnvelopeC65 = 32,
        
        /// <summary>
        /// grpkEnvelopeB4 = 33
        /// </summary>
        grpkEnvelopeB4 = 33,
        
        /// <summary>
        /// grpkEnvelopeB5 = 34
        /// </summary>
        grpkEnvelopeB5 = 34,
        
        /// <summary>
        /// grpkEnvelopeB6 = 35
        /// </summary>
        grpkEnvelopeB6 = 35,
        
        /// <summary>
        /// grpkEnvelopeDL = 27
        /// </summary>
        grpkEnvelopeDL = 27,
        
        /// <summary>
        /// grpkEnvelopeItaly = 36
        /// </summary>
        grpkEnvelopeItaly = 36,
        
        /// <summary>
        /// grpkEnvelopeMonarch = 37
        /// </summary>
        grpkEnvelopeMonarch = 37,
        
        /// <summary>
        /// grpkEnvelopePersonal = 38
        /// </summary>
        grpkEnvelopePersonal = 38,
        
        /// <summary>
        /// grpkESheet = 26
        /// </summary>
        grpkESheet = 26,
        
        /// <summary>
        /// grpkExecutive = 7
        /// </summary>
        grpkExecutive = 7,
        
        /// <summary>
        /// grpkFanfold = 39
        /// </summary>
        grpkFanfold = 39,
        
        /// <summary>
        /// grpkFolio = 14
        /// </summary>
        grpkFolio = 14,
        
        /// <summary>
        /// grpkLedger = 4
        /// </summary>
        grpkLedger = 4,
        
        /// <summary>
        /// grpkLetterSmall = 2
        /// </summary>
        grpkLetterSmall = 2,
        
        /// <summary>
        /// grpkNote = 18
        /// </summary>
        grpkNote = 18,
        
        /// <summary>
        /// grpkP16K = 93
        /// </summary>
        grpkP16K = 93,
        
        /// <summary>
        /// grpkP32K = 94
        /// </summary>
        grpkP32K = 94,
        
        /// <summary>
        /// grpkQuarto = 15
        /// </summary>
        grpkQuarto = 15,
        
        /// <summary>
        /// grpkStatement = 6
        /// </summary>
        grpkStatement = 6,
        
        /// <summary>
        /// grpkTabloid = 3
        /// </summary>
        grpkTabloid = 3,
    }
    
    /// <summary>
    /// GRPaperOrientation
    /// </summary>
    [GuidAttribute("1857E38D-78BB-47EF-8D79-E2E75016BEF0")]
    public enum GRPaperOrientation
    {
        
        /// <summary>
        /// grpoDefault = 0
        /// </summary>
        grpoDefault = 0,
        
        /// <summary>
        /// grpoPortrait = 1
        /// </summary>
        grpoPortrait = 1,
        
        /// <summary>
        /// grpoLandscape = 2
        /// </summary>
        grpoLandscape = 2,
    }
    
    /// <summary>
    /// GRPaperSourceKind
    /// </summary>
    [GuidAttribute("8F20CAE4-4834-49AD-A5F1-D9F8A39CB686")]
    public enum GRPaperSourceKind
    {
        
        /// <summary>
        /// grpskDefault = 0
        /// </summary>
        grpskDefault = 0,
        
        /// <summary>
        /// grpskAutomaticFeed = 7
        /// </summary>
        grpskAutomaticFeed = 7,
        
        /// <summary>
        /// grpskCassette = 14
        /// </summary>
        grpskCassette = 14,
        
        /// <summary>
        /// grpskCustom = 256
        /// </summary>
        grpskCustom = 256,
        
        /// <summary>
        /// grpskEnvelope = 5
        /// </summary>
        grpskEnvelope = 5,
        
        /// <summary>
        /// grpskFormSource = 15
        /// </summary>
        grpskFormSource = 15,
        
        /// <summary>
        /// grpskLargeCapacity = 11
        /// </summary>
        grpskLargeCapacity = 11,
        
        /// <summary>
        /// grpskLargeFormat = 10
        /// </summary>
        grpskLargeFormat = 10,
        
        /// <summary>
        /// grpskLower = 2
        /// </summary>
        grpskLower = 2,
        
        /// <summary>
        /// grpskManual = 4
        /// </summary>
        grpskManual = 4,
        
        /// <summary>
        /// grpskManualFeed = 6
        /// </summary>
        grpskManualFeed = 6,
        
        /// <summary>
        /// grpskMiddle = 3
        /// </summary>
        grpskMiddle = 3,
        
        /// <summary>
        /// grpskSmallFormat = 9
        /// </summary>
        grpskSmallFormat = 9,
        
        /// <summary>
        /// grpskTractorFeed = 8
        /// </summary>
        grpskTractorFeed = 8,
        
        /// <summary>
        /// grpskUpper = 1
        /// </summary>
        grpskUpper = 1,
    }
    
    /// <summary>
    /// GRParameterDataType
    /// </summary>
    [GuidAttribute("43F958BE-80B0-4796-8E1E-65491B1B1B15")]
    public enum GRParameterDataType
    {
        
        /// <summary>
        /// grptString = 1
        /// </summary>
        grptString = 1,
        
        /// <summary>
        /// grptInteger = 2
        /// </summary>
        grptInteger = 2,
        
        /// <summary>
        /// grptFloat = 3
        /// </summary>
        grptFloat = 3,
        
        /// <summary>
        /// grptBoolean = 5
        /// </summary>
        grptBoolean = 5,
        
        /// <summary>
        /// grptDateTime = 6
        /// </summary>
        grptDateTime = 6,
    }
    
    /// <summary>
    /// GRPenStyle
    /// </summary>
    [GuidAttribute("0DEAAFDB-2933-47AC-B266-8F03DE6338DD")]
    public enum GRPenStyle
    {
        
        /// <summary>
        /// grpsSolid = 0
        /// </summary>
        grpsSolid = 0,
        
        /// <summary>
        /// grpsDash = 1
        /// </summary>
        grpsDash = 1,
        
        /// <summary>
        /// grpsDot = 2
        /// </summary>
        grpsDot = 2,
        
        /// <summary>
        /// grpsDashDot = 3
        /// </summary>
        grpsDashDot = 3,
        
        /// <summary>
        /// grpsDashDotDot = 4
        /// </summary>
        grpsDashDotDot = 4,
    }
    
    /// <summary>
    /// GRPeriodType
    /// </summary>
    [GuidAttribute("863B60AF-DEB6-4864-9E35-384C0B5A19D8")]
    public enum GRPeriodType
    {
        
        /// <summary>
        /// grptNone = 0
        /// </summary>
        grptNone = 0,
        
        /// <summary>
        /// grptDay = 1
        /// </summary>
        grptDay = 1,
        
        /// <summary>
        /// grptWeek = 2
        /// </summary>
        grptWeek = 2,
        
        /// <summary>
        /// grptThirdMonth = 3
        /// </summary>
        grptThirdMonth = 3,
        
        /// <summary>
        /// grptHalfMonth = 4
        /// </summary>
        grptHalfMonth = 4,
        
        /// <summary>
        /// grptMonth = 5
        /// </summary>
        grptMonth = 5,
        
        /// <summary>
        /// grptQuarter = 6
        /// </summary>
        grptQuarter = 6,
        
        /// <summary>
        /// grptHalfYear = 7
        /// </summary>
        grptHalfYear = 7,
        
        /// <summary>
        /// grptYear = 8
        /// </summary>
        grptYear = 8,
        
        /// <summary>
        /// grptCalendar = 9
        /// </summary>
        grptCalendar = 9,
    }
    
    /// <summary>
    /// GRPictureAlignment
    /// </summary>
    [GuidAttribute("B003E61B-E95A-40B3-8CB2-D55AA56F8FDE")]
    public enum GRPictureAlignment
    {
        
        /// <summary>
        /// grpaTopLeft = 1
        /// </summary>
        grpaTopLeft = 1,
        
        /// <summary>
        /// grpaTopRight = 2
        /// </summary>
        grpaTopRight = 2,
        
        /// <summary>
        /// grpaCenter = 3
        /// </summary>
        grpaCenter = 3,
        
        /// <summary>
        /// grpaBottomLeft = 4
        /// </summary>
        grpaBottomLeft = 4,
        
        /// <summary>
        /// grpaBottomRight = 5
        /// </summary>
        grpaBottomRight = 5,
    }
    
    /// <summary>
    /// GRPictureRotateMode
    /// </summary>
    [GuidAttribute("78C604E1-43FD-4A37-AC39-D733682D409D")]
    public enum GRPictureRotateMode
    {
        
        /// <summary>
        /// grprmNone = 0
        /// </summary>
        grprmNone = 0,
        
        /// <summary>
        /// grprmLeft = 1
        /// </summary>
        grprmLeft = 1,
        
        /// <summary>
        /// grprmRight = 2
        /// </summary>
        grprmRight = 2,
        
        /// <summary>
        /// grprmFlip = 3
        /// </summary>
        grprmFlip = 3,
        
        /// <summary>
        /// grprmMirror = 4
        /// </summary>
        grprmMirror = 4,
    }
    
    /// <summary>
    /// GRPictureSizeMode
    /// </summary>
    [GuidAttribute("B003E61B-E96A-40B3-8CB2-D55AA56F8FDE")]
    public enum GRPictureSizeMode
    {
        
        /// <summary>
        /// grpsmClip = 1
        /// </summary>
        grpsmClip = 1,
        
        /// <summary>
        /// grpsmStretch = 2
        /// </summary>
        grpsmStretch = 2,
        
        /// <summary>
        /// grpsmZoom = 3
        /// </summary>
        grpsmZoom = 3,
        
        /// <summary>
        /// grpsmEnsureFullView = 4
        /// </summary>
        grpsmEnsureFullView = 4,
        
        /// <summary>
        /// grpsmTile = 5
        /// </summary>
        grpsmTile = 5,
    }
    
    /// <summary>
    /// GRPictureTransparentMode
    /// </summary>
    [GuidAttribute("8B2BF535-9280-4E2E-934F-190FB0BDC7E3")]
    public enum GRPictureTransparentMode
    {
        
        /// <summary>
        /// grptmNone = 0
        /// </summary>
        grptmNone = 0,
        
        /// <summary>
        /// grptmOverlying = 1
        /// </summary>
        grptmOverlying = 1,
        
        /// <summary>
        /// grptmBackground = 2
        /// </summary>
        grptmBackground = 2,
    }
    
    /// <summary>
    /// GRPictureType
    /// </summary>
    [GuidAttribute("3247648E-A50E-4E9E-97E9-0A7843C3B68E")]
    public enum GRPictureType
    {
        
        /// <summary>
        /// grptUnknown = 0
        /// </summary>
        grptUnknown = 0,
        
        /// <summary>
        /// grptBMP = 1
        /// </summary>
        grptBMP = 1,
        
        /// <summary>
        /// grptGIF = 2
        /// </summary>
        grptGIF = 2,
        
        /// <summary>
        /// grptJPEG = 3
        /// </summary>
        grptJPEG = 3,
        
        /// <summary>
        /// grptPNG = 4
        /// </summary>
        grptPNG = 4,
        
        /// <summary>
        /// grptICON = 5
        /// </summary>
        grptICON = 5,
        
        /// <summary>
        /// grptTIFF = 6
        /// </summary>
        grptTIFF = 6,
        
        /// <summary>
        /// grptWMF = 10
        /// </summary>
        grptWMF = 10,
        
        /// <summary>
        /// grptEMF = -1
        /// </summary>
        grptEMF = -1,
    }
    
    /// <summary>
    /// GRPointMarkerStyle
    /// </summary>
    [GuidAttribute("C09E7F36-71B5-4C86-9DF1-5387F5BF9BFE")]
    public enum GRPointMarkerStyle
    {
        
        /// <summary>
        /// grpmsNone = -1
        /// </summary>
        grpmsNone = -1,
        
        /// <summary>
        /// grpmsSquare = 0
        /// </summary>
        grpmsSquare = 0,
        
        /// <summary>
        /// grpmsSquareCheck = 1
        /// </summary>
        grpmsSquareCheck = 1,
        
        /// <summary>
        /// grpmsSquareCross = 2
        /// </summary>
        grpmsSquareCross = 2,
        
        /// <summary>
        /// grpmsCircle = 3
        /// </summary>
        grpmsCircle = 3,
        
        /// <summary>
        /// grpmsCirclePoint = 4
        /// </summary>
        grpmsCirclePoint = 4,
        
        /// <summary>
        /// grpmsCircleCross = 5
        /// </summary>
        grpmsCircleCross = 5,
        
        /// <summary>
        /// grpmsDimond = 6
        /// </summary>
        grpmsDimond = 6,
        
        /// <summary>
        /// grpmsTriangle = 7
        /// </summary>
        grpmsTriangle = 7,
        
        /// <summary>
        /// grpmsCross = 8
        /// </summary>
        grpmsCross = 8,
        
        /// <summary>
        /// grpmsCross4 = 9
        /// </summary>
        grpmsCross4 = 9,
        
        /// <summary>
        /// grpmsStar4 = 10
        /// </summary>
        grpmsStar4 = 10,
        
        /// <summary>
        /// grpmsStar5 = 11
        /// </summary>
        grpmsStar5 = 11,
        
        /// <summary>
        /// grpmsStar6 = 12
        /// </summary>
        grpmsStar6 = 12,
        
        /// <summary>
        /// grpmsStar10 = 13
        /// </summary>
        grpmsStar10 = 13,
    }
    
    /// <summary>
    /// GRPreviewEditMode
    /// </summary>
    [GuidAttribute("3593A476-9762-4200-AA26-7054B0B5A9D3")]
    public enum GRPreviewEditMode
    {
        
        /// <summary>
        /// grpemDisable = 1
        /// </summary>
        grpemDisable = 1,
        
        /// <summary>
        /// grpemClickToEdit = 2
        /// </summary>
        grpemClickToEdit = 2,
        
        /// <summary>
        /// grpemDblClickToEdit = 3
        /// </summary>
        grpemDblClickToEdit = 3,
    }
    
    /// <summary>
    /// GRPrintGenerateStyle
    /// </summary>
    [GuidAttribute("FEFD0FDE-919E-4667-B5BC-435E171107AB")]
    public enum GRPrintGenerateStyle
    {
        
        /// <summary>
        /// grpgsOnlyForm = 1
        /// </summary>
        grpgsOnlyForm = 1,
        
        /// <summary>
        /// grpgsOnlyContent = 2
        /// </summary>
        grpgsOnlyContent = 2,
        
        /// <summary>
        /// grpgsAll = 3
        /// </summary>
        grpgsAll = 3,
        
        /// <summary>
        /// grpgsPreviewAll = 4
        /// </summary>
        grpgsPreviewAll = 4,
    }
    
    /// <summary>
    /// GRPrintPageType
    /// </summary>
    [GuidAttribute("CC18C8CD-0525-4769-8214-55B766B09AB2")]
    public enum GRPrintPageType
    {
        
        /// <summary>
        /// grpptAllSelectionPages = 1
        /// </summary>
        grpptAllSelectionPages = 1,
        
        /// <summary>
        /// grpptOddSelectionPages = 2
        /// </summary>
        grpptOddSelectionPages = 2,
        
        /// <summary>
        /// grpptEvenSelectionPages = 3
        /// </summary>
        grpptEvenSelectionPages = 3,
    }
    
    /// <summary>
    /// GRPrintRangeType
    /// </summary>
    [GuidAttribute("CC18C8CD-0535-4869-8214-55B766B09AB2")]
    public enum GRPrintRangeType
    {
        
        /// <summary>
        /// grprtAllPages = 1
        /// </summary>
        grprtAllPages = 1,
        
        /// <summary>
        /// grprtCurrentPage = 2
        /// </summary>
        grprtCurrentPage = 2,
        
        /// <summary>
        /// grprtSelectionPages = 3
        /// </summary>
        grprtSelectionPages = 3,
    }
    
    /// <summary>
    /// GRPrintType
    /// </summary>
    [GuidAttribute("317E6B05-678A-4D20-A85B-29AD1C6CAC26")]
    public enum GRPrintType
    {
        
        /// <summary>
        /// grptForm = 1
        /// </summary>
        grptForm = 1,
        
        /// <summary>
        /// grptContent = 2
        /// </summary>
        grptContent = 2,
    }
}
#pragma warning restore 1591
