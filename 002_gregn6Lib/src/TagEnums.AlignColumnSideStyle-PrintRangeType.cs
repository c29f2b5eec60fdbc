/*
 * Defines the option sets for report layout, barcodes, charts, paper, printing, export and picture
 * handling, each an enum with the default int underlying type. Most of them have no member equal
 * to 0, so default(T) or a zero-initialized field of such a type holds a value with no name, and
 * Enum.IsDefined returns false for it. Values are fixed numbers, not positions: several enums list
 * members out of numeric order, skip values, or use negative or hex literals. Code must compare by
 * value, never by declaration index.
 */
namespace gregn6Lib
{
    using System.Runtime.CompilerServices;

    /// <summary>
    /// Both is 3, numerically Left | Right (1 | 2).
    /// </summary>
    public enum tagGRAlignColumnSideStyle
    {
        gracsLeft = 1,
        gracsRight = 2,
        gracsBoth = 3
    }

    /// <summary>
    /// Members are distinct powers of two (Left 1, Top 2, Right 4, Bottom 8), listed out of numeric
    /// order. OR-ing them gives unique sums, e.g. Left | Top = 3 and all four = 15. The type has no
    /// [Flags] attribute, so ToString on such a combination prints the number, not member names.
    /// </summary>
    public enum tagGRAnchorStyle
    {
        grasLeft = 1,
        grasRight = 4,
        grasTop = 2,
        grasBottom = 8
    }

    public enum tagGRBackStyle
    {
        grbkNormal = 1,
        grbkTransparent = 2
    }

    public enum tagGRBarcodeCaptionPosition
    {
        grbcpNone = 1,
        grbcpAbove = 2,
        grbcpBelow = 3
    }

    public enum tagGRBarcodeDirection
    {
        grbdLeftToRight = 1,
        grbdRightToLeft = 2,
        grbdTopToBottom = 3,
        grbdBottomToTop = 4
    }

    /// <summary>
    /// The first 24 members run without gaps from 1 to 24, where 0x10 through 0x18 are 16 to 24
    /// written in hex. The last three then jump to 50, 51 and 52, so a range check of 1 to 24
    /// excludes PDF417, QRCode and DataMatrix.
    /// </summary>
    public enum tagGRBarcodeType
    {
        grbtCode25Intlv = 1,
        grbtCode25Ind = 2,
        grbtCode25Matrix = 3,
        grbtCode39 = 4,
        grbtCode39X = 5,
        grbtCode128A = 6,
        grbtCode128B = 7,
        grbtCode128C = 8,
        grbtCode93 = 9,
        grbtCode93X = 10,
        grbtCodeMSI = 11,
        grbtCodePostNet = 12,
        grbtCodeCodabar = 13,
        grbtCodeEAN8 = 14,
        grbtCodeEAN13 = 15,
        grbtCodeUPC_A = 0x10,
        grbtCodeUPC_E0 = 0x11,
        grbtCodeUPC_E1 = 0x12,
        grbtCodeUPC_Supp2 = 0x13,
        grbtCodeUPC_Supp5 = 20,
        grbtCodeEAN128A = 0x15,
        grbtCodeEAN128B = 0x16,
        grbtCodeEAN128C = 0x17,
        grbtCode128Auto = 0x18,
        grbtPDF417 = 50,
        grbtQRCode = 0x33,
        grbtDataMatrix = 0x34
    }

    /// <summary>
    /// Same bit layout as tagGRAnchorStyle. For example, 5 is DrawLeft | DrawRight and 10 is
    /// DrawTop | DrawBottom.
    /// </summary>
    public enum tagGRBorderStyle
    {
        grbsDrawLeft = 1,
        grbsDrawRight = 4,
        grbsDrawTop = 2,
        grbsDrawBottom = 8
    }

    /// <summary>
    /// Zero-based: None is 0, so default(tagGRCenterStyle) is None. Both (3) equals Horizontal |
    /// Vertical.
    /// </summary>
    public enum tagGRCenterStyle
    {
        grcsNone = 0,
        grcsHorizontal = 1,
        grcsVertical = 2,
        grcsBoth = 3
    }

    public enum tagGRChartType
    {
        grctBarChart = 1,
        grctPieChart = 2,
        grctLineChart = 3,
        grctStackedBarChart = 4,
        grctXYScatterChart = 5,
        grctXYLineChart = 6,
        grctCurveLineChart = 7,
        grctXYCurveLineChart = 8,
        grctBubble = 9,
        grctStackedBar100Chart = 10,
        grctColumnChart = 11,
        grctStackedColumnChart = 12,
        grctStackedColumn100Chart = 13,
        grctStepBarChart = 14
    }

    /// <summary>
    /// Default is 0 here, so a zero-initialized collate kind is grckDefault.
    /// </summary>
    public enum tagGRCollateKind
    {
        grckDefault = 0,
        grckCollate = 1,
        grckNotCollate = 2
    }

    public enum tagGRColumnPrintAdaptMethod
    {
        grcpamDiscard = 1,
        grcpamWrap = 2,
        grcpamResizeToFit = 3,
        grcpamShrinkToFit = 4,
        grcpamToNewPage = 5,
        grcpamToNewPageEx = 6,
        grcpamToNewPageRFC = 7,
        grcpamToNewPageRFCEx = 8,
        grcpamWrapExcludeGroup = 9
    }

    public enum tagGRControlType
    {
        grctStaticBox = 1,
        grctShapeBox = 2,
        grctSystemVarBox = 3,
        grctFieldBox = 4,
        grctSummaryBox = 5,
        grctRichTextBox = 6,
        grctPictureBox = 7,
        grctMemoBox = 8,
        grctSubReport = 9,
        grctLine = 10,
        grctChart = 11,
        grctBarcode = 12,
        grctFreeGrid = 13
    }

    public enum tagGRDisplayCursor
    {
        grdcDefault = 0,
        grdcArrow = 1,
        grdcMagnify = 2,
        grdcFinger = 3,
        grdcAffirm = 4,
        grdcNegative = 5
    }

    public enum tagGRDisplayViewerOption
    {
        grdvoShowContentMenu = 1
    }

    public enum tagGRDocType
    {
        grdtObject = 1,
        grdtJSON = 2
    }

    /// <summary>
    /// None is 0. The other members are a plain sequence, not bits, so Left | Top (1 | 2) yields 3,
    /// which is Right.
    /// </summary>
    public enum tagGRDockStyle
    {
        grdsNone = 0,
        grdsLeft = 1,
        grdsTop = 2,
        grdsRight = 3,
        grdsBottom = 4,
        grdsFill = 5
    }

    /// <summary>
    /// Starts at 2, so neither 0 nor 1 is a member; a zero-initialized value matches no encoding.
    /// </summary>
    public enum tagGRDtmxEncoding
    {
        grdtmxeAuto = 2,
        grdtmxeAscii = 3,
        grdtmxeC40 = 4,
        grdtmxeText = 5,
        grdtmxeX12 = 6,
        grdtmxeEdifact = 7,
        grdtmxeBase256 = 8
    }

    /// <summary>
    /// Also starts at 2 with Auto. Square sizes climb from 4 (10x10) to 0x1b = 27 (144x144), and
    /// the rectangular sizes follow at 0x1c = 28 through 0x21 = 33. Ordering by value therefore
    /// does not order by symbol area: 8x18 (28) comes after 144x144 (27).
    /// </summary>
    public enum tagGRDtmxMatrixSize
    {
        grdtmxmsAuto = 2,
        grdtmxms10x10 = 4,
        grdtmxms12x12 = 5,
        grdtmxms14x14 = 6,
        grdtmxms16x16 = 7,
        grdtmxms18x18 = 8,
        grdtmxms20x20 = 9,
        grdtmxms22x22 = 10,
        grdtmxms24x24 = 11,
        grdtmxms26x26 = 12,
        grdtmxms32x32 = 13,
        grdtmxms36x36 = 14,
        grdtmxms40x40 = 15,
        grdtmxms44x44 = 0x10,
        grdtmxms48x48 = 0x11,
        grdtmxms52x52 = 0x12,
        grdtmxms64x64 = 0x13,
        grdtmxms72x72 = 20,
        grdtmxms80x80 = 0x15,
        grdtmxms88x88 = 0x16,
        grdtmxms96x96 = 0x17,
        grdtmxms104x104 = 0x18,
        grdtmxms120x120 = 0x19,
        grdtmxms132x132 = 0x1a,
        grdtmxms144x144 = 0x1b,
        grdtmxms8x18 = 0x1c,
        grdtmxms8x32 = 0x1d,
        grdtmxms12x26 = 30,
        grdtmxms12x36 = 0x1f,
        grdtmxms16x36 = 0x20,
        grdtmxms16x48 = 0x21
    }

    /// <summary>
    /// Horizontal is 3 and Vertical is 2, although Horizontal is declared first, so mapping by
    /// declaration order would swap them.
    /// </summary>
    public enum tagGRDuplexKind
    {
        grdkDefault = 0,
        grdkSimplex = 1,
        grdkHorizontal = 3,
        grdkVertical = 2
    }

    public enum tagGRExportImageType
    {
        greitBMP = 1,
        greitPNG = 2,
        greitJPEG = 3,
        greitGIF = 4,
        greitTIFF = 5
    }

    public enum tagGRExportType
    {
        gretXLS = 1,
        gretTXT = 2,
        gretHTM = 3,
        gretRTF = 4,
        gretPDF = 5,
        gretCSV = 6,
        gretIMG = 7
    }

    public enum tagGRFieldType
    {
        grftString = 1,
        grftInteger = 2,
        grftFloat = 3,
        grftCurrency = 4,
        grftBoolean = 5,
        grftDateTime = 6,
        grftBinary = 7
    }

    public enum tagGRGrpKpTogetherStyle
    {
        grgktsNone = 1,
        grgktsFirstDetail = 2,
        grgktsAll = 3
    }

    /// <summary>
    /// Starts at 0, so default(tagGRLineType) is TopLeftToBottomRight rather than an unset marker.
    /// </summary>
    public enum tagGRLineType
    {
        grltTopLeftToBottomRight = 0,
        grltBottomLeftToTopRight = 1,
        grltTopLeftToTopRight = 2,
        grltMiddleLeftToMiddleRight = 3,
        grltBottomLeftToBottomRight = 4,
        grltTopLeftToBottomLeft = 5,
        grltTopCenterToBottomCenter = 6,
        grltTopRightToBottomRight = 7
    }

    public enum tagGRMouseButton
    {
        grmbLeft = 1,
        grmbRight = 2,
        grmbMiddle = 3
    }

    /// <summary>
    /// Same numbers as tagGRNewPageStyle, member for member.
    /// </summary>
    public enum tagGRNewPageColumnStyle
    {
        grncsNone = 1,
        grncsBefore = 2,
        grncsAfter = 3,
        grncsBeforeAfter = 4
    }

    /// <summary>
    /// A plain sequence, not bits: BeforeAfter is 4, while Before | After (2 | 3) gives 3, which is
    /// After.
    /// </summary>
    public enum tagGRNewPageStyle
    {
        grnpsNone = 1,
        grnpsBefore = 2,
        grnpsAfter = 3,
        grnpsBeforeAfter = 4
    }

    /// <summary>
    /// Middle is 3, after Bottom (2), so comparing values does not follow vertical position.
    /// </summary>
    public enum tagGROCGroupHeaderVAlign
    {
        grbaTop = 1,
        grbaBottom = 2,
        grbaMiddle = 3
    }

    public enum tagGRPageColumnDirection
    {
        grpcdDownAcross = 1,
        grpcdAcrossDown = 2,
        grpcdDownAcrossEqual = 3
    }

    /// <summary>
    /// Values are sparse and not in declaration order: Letter is 1, A4 9, A6 70 and P16K 0x5d = 93.
    /// Default is 0xff = 255 and Custom is 0x100 = 256. There is no 0, so a zero-initialized paper
    /// kind names nothing.
    /// </summary>
    public enum tagGRPaperKind
    {
        grpkDefault = 0xff,
        grpkCustom = 0x100,
        grpkLetter = 1,
        grpkLegal = 5,
        grpk10X14 = 0x10,
        grpk11X17 = 0x11,
        grpk12X11 = 90,
        grpkA3 = 8,
        grpkA4 = 9,
        grpkA4Small = 10,
        grpkA5 = 11,
        grpkA6 = 70,
        grpkB4 = 12,
        grpkB5 = 13,
        grpkB6 = 88,
        grpkCSheet = 24,
        grpkDSheet = 0x19,
        grpkEnvelope9 = 0x13,
        grpkEnvelope10 = 20,
        grpkEnvelope11 = 0x15,
        grpkEnvelope12 = 0x16,
        grpkEnvelope14 = 0x17,
        grpkEnvelopeC5 = 0x1c,
        grpkEnvelopeC3 = 0x1d,
        grpkEnvelopeC4 = 30,
        grpkEnvelopeC6 = 0x1f,
        grpkEnvelopeC65 = 0x20,
        grpkEnvelopeB4 = 0x21,
        grpkEnvelopeB5 = 0x22,
        grpkEnvelopeB6 = 0x23,
        grpkEnvelopeDL = 0x1b,
        grpkEnvelopeItaly = 0x24,
        grpkEnvelopeMonarch = 0x25,
        grpkEnvelopePersonal = 0x26,
        grpkESheet = 0x1a,
        grpkExecutive = 7,
        grpkFanfold = 0x27,
        grpkFolio = 14,
        grpkLedger = 4,
        grpkLetterSmall = 2,
        grpkNote = 0x12,
        grpkP16K = 0x5d,
        grpkP32K = 0x5e,
        grpkQuarto = 15,
        grpkStatement = 6,
        grpkTabloid = 3
    }

    public enum tagGRPaperOrientation
    {
        grpoDefault = 0,
        grpoPortrait = 1,
        grpoLandscape = 2
    }

    /// <summary>
    /// Default is 0 and Custom is 0x100 = 256, the same Custom number as in tagGRPaperKind. The
    /// rest lie between 1 and 15, declared in no numeric order.
    /// </summary>
    public enum tagGRPaperSourceKind
    {
        grpskDefault = 0,
        grpskAutomaticFeed = 7,
        grpskCassette = 14,
        grpskCustom = 0x100,
        grpskEnvelope = 5,
        grpskFormSource = 15,
        grpskLargeCapacity = 11,
        grpskLargeFormat = 10,
        grpskLower = 2,
        grpskManual = 4,
        grpskManualFeed = 6,
        grpskMiddle = 3,
        grpskSmallFormat = 9,
        grpskTractorFeed = 8,
        grpskUpper = 1
    }

    /// <summary>
    /// Shares numbers with tagGRFieldType for the five matching names (String 1, Integer 2, Float
    /// 3, Boolean 5, DateTime 6) but has no 4, which is Currency there. Casting a field type of 4
    /// gives an undefined value here.
    /// </summary>
    public enum tagGRParameterDataType
    {
        grptString = 1,
        grptInteger = 2,
        grptFloat = 3,
        grptBoolean = 5,
        grptDateTime = 6
    }

    public enum tagGRPenStyle
    {
        grpsSolid = 0,
        grpsDash = 1,
        grpsDot = 2,
        grpsDashDot = 3,
        grpsDashDotDot = 4
    }

    public enum tagGRPeriodType
    {
        grptNone = 0,
        grptDay = 1,
        grptWeek = 2,
        grptThirdMonth = 3,
        grptHalfMonth = 4,
        grptMonth = 5,
        grptQuarter = 6,
        grptHalfYear = 7,
        grptYear = 8,
        grptCalendar = 9
    }

    public enum tagGRPictureAlignment
    {
        grpaTopLeft = 1,
        grpaTopRight = 2,
        grpaCenter = 3,
        grpaBottomLeft = 4,
        grpaBottomRight = 5
    }

    public enum tagGRPictureRotateMode
    {
        grprmNone = 0,
        grprmLeft = 1,
        grprmRight = 2,
        grprmFlip = 3,
        grprmMirror = 4
    }

    public enum tagGRPictureSizeMode
    {
        grpsmClip = 1,
        grpsmStretch = 2,
        grpsmZoom = 3,
        grpsmEnsureFullView = 4,
        grpsmTile = 5
    }

    public enum tagGRPictureTransparentMode
    {
        grptmNone = 0,
        grptmOverlying = 1,
        grptmBackground = 2
    }

    /// <summary>
    /// Unknown is 0, so default(tagGRPictureType) is Unknown. WMF jumps to 10 and EMF is -1, so a
    /// test such as value &gt; 0 leaves out EMF.
    /// </summary>
    public enum tagGRPictureType
    {
        grptUnknown = 0,
        grptBMP = 1,
        grptGIF = 2,
        grptJPEG = 3,
        grptPNG = 4,
        grptICON = 5,
        grptTIFF = 6,
        grptWMF = 10,
        grptEMF = -1
    }

    /// <summary>
    /// None is -1 and Square is 0, so a zero-initialized marker style holds Square, not None.
    /// </summary>
    public enum tagGRPointMarkerStyle
    {
        grpmsNone = -1,
        grpmsSquare = 0,
        grpmsSquareCheck = 1,
        grpmsSquareCross = 2,
        grpmsCircle = 3,
        grpmsCirclePoint = 4,
        grpmsCircleCross = 5,
        grpmsDimond = 6,
        grpmsTriangle = 7,
        grpmsCross = 8,
        grpmsCross4 = 9,
        grpmsStar4 = 10,
        grpmsStar5 = 11,
        grpmsStar6 = 12,
        grpmsStar10 = 13
    }

    public enum tagGRPreviewEditMode
    {
        grpemDisable = 1,
        grpemClickToEdit = 2,
        grpemDblClickToEdit = 3
    }

    /// <summary>
    /// All is 3, numerically OnlyForm | OnlyContent (1 | 2); PreviewAll at 4 is a separate value,
    /// not a sum.
    /// </summary>
    public enum tagGRPrintGenerateStyle
    {
        grpgsOnlyForm = 1,
        grpgsOnlyContent = 2,
        grpgsAll = 3,
        grpgsPreviewAll = 4
    }

    public enum tagGRPrintPageType
    {
        grpptAllSelectionPages = 1,
        grpptOddSelectionPages = 2,
        grpptEvenSelectionPages = 3
    }

    public enum tagGRPrintRangeType
    {
        grprtAllPages = 1,
        grprtCurrentPage = 2,
        grprtSelectionPages = 3
    }
}
