/*
 * Object kinds that GetObjectType returns.
 */
namespace grdes6Lib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    [Guid("0BD4E8A8-2507-4A82-856A-3A8A536232CB")]
    public enum GRSelectionObjectType
    {
        grdssReport = 1,
        grdssPageHeader = 2,
        grdssPageFooter = 3,
        grdssReportHeader = 4,
        grdssReportFooter = 5,
        grdssControl = 6,
        grdssDetailGrid = 8,
        grdssColumn = 9,
        grdssColumnContentCell = 10,
        grdssColumnTitleCell = 11,
        grdssColumnContent = 12,
        grdssColumnTitle = 13,
        grdssGroup = 14,
        grdssGroupHeader = 15,
        grdssGroupFooter = 0x10,
        /// <summary>
        /// Values are neither contiguous nor in listed order: 7 is unused, CrossTab 20 comes before
        /// Recordset through Parameter (0x11–0x13), and 21–29 and 32–50 are skipped. The numbers
        /// must match the native side, so renumbering a member would misread results.
        /// </summary>
        grdssCrossTab = 20,
        grdssRecordset = 0x11,
        grdssField = 0x12,
        grdssParameter = 0x13,
        grdssChartAxis = 30,
        grdssChartSeries = 0x1f,
        grdssFreeGridColumn = 0x33,
        grdssFreeGridRow = 0x34,
        grdssFreeGridCell = 0x35
    }
}
