/*
 * Defines the numeric option sets that the report viewer's COM objects take and return, each
 * tagged with a Guid so the type library can match it. The numbers are what crosses the COM
 * boundary, so renumbering a member changes what the other side receives, even where a set skips
 * values or lists them out of order. Several sets are bit masks of powers of two that callers
 * combine with bitwise or, though none carries [Flags]. Most start at 1, so in those enums a
 * default-initialized field holds 0, which names no member.
 */
using System.Runtime.InteropServices;

namespace gregn6Lib;

[Guid("55DB78E0-8CFA-40AE-A444-3D91BE983048")]
public enum GRPrintViewMode
{
    grpvmContinuousPage = 1,
    grpvmSinglePage = 2,
    grpvmMultiPage = 3,
}

[Guid("EC2E95E8-5F37-4ED8-9E5D-1147208BC2E5")]
public enum GRPrintViewerOption
{
    grpvoShowContentMenu = 1,
    grpvoDblClickSwitchViewMode = 2,
}

/// <summary>
/// Members are separate bits (1, 2, 4, 8), so a style can be tested with a bitwise and against any
/// one of them.
/// </summary>
[Guid("DA073B30-05A7-4433-9BA4-E9DD697A3A0B")]
public enum GRRepeatStyle
{
    /// <summary>
    /// grrsNone is a bit of its own, not zero, so a value of 0 is not the same as grrsNone.
    /// </summary>
    grrsNone = 1,
    grrsOnPage = 2,
    grrsOnPageColumn = 4,
    grrsOnGroupHeader = 8,
    /// <summary>
    /// 10 is 8 | 2, so this member is grrsOnGroupHeader and grrsOnPage together; (value &amp;
    /// grrsOnPage) != 0 is true for it.
    /// </summary>
    grrsOnGroupHeaderPage = 10,
}

[Guid("CE18C8CD-0525-4869-8214-55B766B09AB2")]
public enum GRReportDisplayMode
{
    grrdmScreenView = 1,
    grrdmPrintGenerate = 2,
    grrdmIdle = 3,
}

[Guid("CF6671CE-BF4D-47FE-968C-EF7C8642BF90")]
public enum GRScriptType
{
    grstJScript = 1,
    grstVBScript = 2,
}

[Guid("E005D9F9-8093-4E0E-9AA7-55F1C8096B46")]
public enum GRSectionType
{
    grstPageHeader = 1,
    grstReportHeader = 2,
    grstReportFooter = 3,
    grstPageFooter = 4,
    grstColumnTitle = 5,
    grstColumnContent = 6,
    grstGroupHeader = 7,
    grstGroupFooter = 8,
}

[Guid("B003E61B-E95A-40B2-8CB2-D55AA56F8FDE")]
public enum GRShapeType
{
    grsbtCircle = 1,
    grsbtEllipse = 2,
    grsbtRectangle = 3,
    grsbtRoundRect = 4,
    grsbtRoundSquare = 5,
    grsbtSquare = 6,
    grsbtLine = 7,
}

/// <summary>
/// Each option is its own bit from 1 to 16, so sharing all five at once is 1 + 2 + 4 + 8 + 16 = 31.
/// </summary>
[Guid("5A0CE871-44CF-4341-BA6B-0EE444783B86")]
public enum GRSharePrintSetupOption
{
    grspsoPaperMargin = 1,
    grspsoPaperKind = 2,
    grspsoPaperOrientation = 4,
    grspsoPaperSource = 8,
    grspsoSelectedPrinter = 16,
}

[Guid("DE87BEA1-4158-4A7C-AB02-52C428DB8058")]
public enum GRSheetPages
{
    /// <summary>
    /// Each member's number equals the page count in its name, so grsp4Pages is 4.
    /// </summary>
    grsp1Pages = 1,
    grsp2Pages = 2,
    grsp4Pages = 4,
    grsp6Pages = 6,
    grsp8Pages = 8,
    grsp16Pages = 16,
}

[Guid("80413EFD-36B0-41E9-9E8C-BBBD1C7F139D")]
public enum GRShiftMode
{
    /// <summary>
    /// Starts at 0, so a default-initialized GRShiftMode is grsmNever.
    /// </summary>
    grsmNever = 0,
    grsmAlways = 1,
    grsmWhenOverLapped = 2,
}

/// <summary>
/// Bits 1, 2 and 4 are modifier keys, 8, 16 and 32 are mouse buttons and 64 is the double-click
/// bit; Ctrl with the left button is 4 | 8 = 12.
/// </summary>
[Guid("CC18C8CD-0525-4869-8214-55B766B09AB2")]
public enum GRShiftStates
{
    grssShift = 1,
    grssAlt = 2,
    grssCtrl = 4,
    grssLeft = 8,
    grssRight = 16,
    grssMiddle = 32,
    grssDouble = 64,
}

[Guid("9F284C9C-9A84-48C3-873D-2B1B0BFFDFC0")]
public enum GRStorageFormat
{
    grsfText = 1,
    grsfBinary = 2,
    grsfBinBase64 = 3,
    grsfXML = 4,
}

[Guid("3484AAB9-E05B-4028-9ECD-5BAE0A9007AF")]
public enum GRStringAlignment
{
    grsaNear = 1,
    grsaCenter = 2,
    grsaFar = 3,
}

[Guid("57EBAB7D-A526-4E04-8419-247595ACDA27")]
public enum GRSummaryFun
{
    grsfSum = 1,
    grsfAvg = 2,
    grsfCount = 3,
    grsfMin = 4,
    grsfMax = 5,
    grsfVar = 6,
    grsfVarP = 7,
    grsfStdDev = 8,
    grsfStdDevP = 9,
    grsfAveDev = 10,
    grsfDevSq = 11,
    grsfCountBlank = 12,
    grsfCountA = 13,
    grsfDistinct = 14,
    grsfAvgA = 15,
    grsfMinN = 16,
    grsfMaxN = 17,
    grsfStrMin = 18,
    grsfStrMax = 19,
    grsfVarA = 20,
    grsfVarPA = 21,
    grsfStdDevA = 22,
    grsfStdDevPA = 23,
    grsfAveDevA = 24,
    grsfDevSqA = 25,
    grsfSumAbs = 26,
    grsfSumAcc = 27,
    grsfGroupSumAcc = 28,
}

[Guid("5C038FCC-BB3A-4F99-86AC-139D730A5C8C")]
public enum GRSystemImage
{
    /// <summary>
    /// Every member is negative, running from -1 down to -8.
    /// </summary>
    grsiChecked = -1,
    grsiUnchecked = -2,
    grsi3DChecked = -3,
    grsi3DUnchecked = -4,
    grsiAffirm = -5,
    grsiNegative = -6,
    grsiArrowDown = -7,
    grsiArrowUp = -8,
}

/// <summary>
/// Each value from 1 to 25 appears exactly once, but not in listing order, so code must go by the
/// number and not by a member's position.
/// </summary>
[Guid("6613E652-BAEC-4ADE-A8FD-85DFCD70854E")]
public enum GRSystemVarType
{
    grsvCurrentDateTime = 1,
    grsvPageCount = 2,
    grsvPageNumber = 3,
    grsvRecordNo = 4,
    grsvRowNo = 8,
    grsvRecordCount = 19,
    grsvGroupNo = 20,
    grsvGroupCount = 21,
    grsvGroupRowNo = 22,
    grsvGroupRowCount = 23,
    grsvGroupPageNo = 24,
    grsvGroupPageCount = 25,
    /// <summary>
    /// grsvGroupOrderNo is 9 although it is listed after 25, and the per-group members then fill 5
    /// to 7 and 10 to 18.
    /// </summary>
    grsvGroupOrderNo = 9,
    grsvGroup1RowNo = 5,
    grsvGroup2RowNo = 6,
    grsvGroup3RowNo = 7,
    grsvGroup1PageNumber = 10,
    grsvGroup2PageNumber = 11,
    grsvGroup3PageNumber = 12,
    grsvGroup1PageCount = 13,
    grsvGroup2PageCount = 14,
    grsvGroup3PageCount = 15,
    grsvGroup1OrderNo = 16,
    grsvGroup2OrderNo = 17,
    grsvGroup3OrderNo = 18,
}

[Guid("38EFB0EF-1C46-4840-8C3F-C32C089A0D33")]
public enum GRTextAlign
{
    /// <summary>
    /// Values split into bits: 1, 2 and 4 set left, center and right; 16, 32 and 64 set top, middle
    /// and bottom. For example 17 = 16 + 1 is top-left and 36 = 32 + 4 is middle-right.
    /// </summary>
    grtaTopLeft = 17,
    grtaTopCenter = 18,
    grtaTopRight = 20,
    /// <summary>
    /// The Justiy members add 128 to the vertical bit instead of a horizontal one: 144 = 128 + 16,
    /// 160 = 128 + 32, 192 = 128 + 64.
    /// </summary>
    grtaTopJustiy = 144,
    grtaBottomLeft = 65,
    grtaBottomCenter = 66,
    grtaBottomRight = 68,
    grtaBottomJustiy = 192,
    grtaMiddleLeft = 33,
    grtaMiddleCenter = 34,
    grtaMiddleRight = 36,
    grtaMiddleJustiy = 160,
}

[Guid("8FAC5E3D-C81E-4AE9-81D3-57419F129E4B")]
public enum GRTextEncodeMode
{
    grtemAnsi = 1,
    grtemUTF8 = 2,
    grtemUnicode = 3,
}

[Guid("3E5F5B68-76AD-4901-94EE-D370231D6EB5")]
public enum GRTextOrientation
{
    /// <summary>
    /// Starts at 0, so a default-initialized GRTextOrientation is grtoDefault.
    /// </summary>
    grtoDefault = 0,
    grtoU2DL2R0 = 5,
    grtoD2UL2R1 = 22,
    grtoU2DR2L0 = 9,
    grtoU2DR2L1 = 25,
    grtoInvert = 58,
    grtoL2RD2U0 = 38,
    grtoL2RD2U1 = 54,
}

/// <summary>
/// Numbering has gaps (22 to 30, 33 to 50, 56 to 60, 61 to 65), so looping over a range of ints
/// reaches values that name no member.
/// </summary>
[Guid("EEB33C85-D0C1-4D37-82B0-519DF2B3A120")]
public enum GRToolControlType
{
    grtctSep = 1,
    grtctPrint = 2,
    grtctPageSetup = 3,
    grtctPrinterSetup = 4,
    grtctExport = 5,
    grtctMail = 6,
    grtctSaveDocument = 7,
    grtctContinuousPage = 8,
    grtctSinglePage = 9,
    grtctMultiPage = 10,
    grtctZoomIn = 11,
    grtctZoomOut = 12,
    grtctZoomPercent = 13,
    grtctPriorPage = 14,
    grtctNextPage = 15,
    grtctFirstPage = 16,
    grtctLastPage = 17,
    grtctCurPageNo = 18,
    grtctClose = 19,
    grtctClip = 20,
    grtctRefresh = 21,
    grtctBookmark = 22,
    grtctFindTextBox = 30,
    grtctFind = 31,
    grtctFindAgain = 32,
    grtctFindDlg = 33,
    grtctExportXLS = 50,
    grtctExportTXT = 51,
    grtctExportHTM = 52,
    grtctExportRTF = 53,
    grtctExportPDF = 54,
    grtctExportCSV = 55,
    grtctExportIMG = 56,
    grtctExportXLSBtn = 60,
    grtctExportPDFBtn = 61,
    grtctMailXLS = 65,
    grtctMailTXT = 66,
    grtctMailHTM = 67,
    grtctMailRTF = 68,
    grtctMailPDF = 69,
    grtctMailCSV = 70,
    grtctMailIMG = 71,
    grtctMailSaveDocument = 72,
}

/// <summary>
/// Commands that also exist in GRToolControlType keep the same numbers here, such as Print 2 and
/// ExportPDF 54, while this set adds 25, 40 to 42 and 80 and leaves out 8 to 13, 22 and 72.
/// </summary>
[Guid("40EEFF30-8AAD-45DA-AD85-72E626BAF11A")]
public enum GRToolControlType2
{
    grdtctSep = 1,
    grdtctPrint = 2,
    grdtctPageSetup = 3,
    grdtctPrinterSetup = 4,
    grdtctPrintPreview = 40,
    grdtctPostLayout = 41,
    grdtctShowPreviewLine = 42,
    grdtctFindTextBox = 30,
    grdtctFind = 31,
    grdtctFindAgain = 32,
    grdtctFindDlg = 33,
    grdtctPriorPage = 14,
    grdtctNextPage = 15,
    grdtctFirstPage = 16,
    grdtctLastPage = 17,
    grdtctCurPageNo = 18,
    /// <summary>
    /// 25 has no member in GRToolControlType, so a GRToolControlType2 value cannot always be cast
    /// across.
    /// </summary>
    grdtctDividePage = 25,
    grdtctClip = 20,
    grdtctExport = 5,
    grdtctMail = 6,
    grdtctSaveDocument = 7,
    grdtctClose = 19,
    grdtctRefresh = 21,
    grdtctExportXLS = 50,
    grdtctExportTXT = 51,
    grdtctExportHTM = 52,
    grdtctExportRTF = 53,
    grdtctExportPDF = 54,
    grdtctExportCSV = 55,
    grdtctExportIMG = 56,
    grdtctExportXLSBtn = 60,
    grdtctExportPDFBtn = 61,
    grdtctMailXLS = 65,
    grdtctMailTXT = 66,
    grdtctMailHTM = 67,
    grdtctMailRTF = 68,
    grdtctMailPDF = 69,
    grdtctMailCSV = 70,
    grdtctMailIMG = 71,
    grdtctColumnVisible = 80,
}

[Guid("B46455D8-7F29-4DF7-9CF8-56B3D8A9DECE")]
public enum GRUnit
{
    grmuCm = 1,
    grmuInch = 2,
}

[Guid("55DB78A0-8CFA-40AE-A444-3D91BE983048")]
public enum GRViewerBorderStyle
{
    grvbsFixed3D = 1,
    grvbsFixedSingle = 2,
    grvbsNone = 3,
}
