/*
 * Lists the designer settings selected through GetOptionValue and SetOptionValue, each member on a
 * bit of its own.
 */
namespace grdes6Lib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    [Guid("299CF7D0-1C7E-491F-9962-1E1449777097")]
    public enum GRDesignerOption
    {
        grdoShowRuler = 1,
        grdoCanPopupMenu = 2,
        grdoShowInspector = 4,
        grdoShowInspectorObjectPicker = 8,
        grdoShowExplorer = 0x10,
        grdoShowToolbar = 0x20,
        grdoShowSectionLine = 0x100,
        grdoShowMarginLine = 0x200,
        grdoCanResizeSection = 0x400,
        grdoCanChangeMargin = 0x800,
        grdoCanDeleteObject = 0x1000,
        grdoEnableQuickEdit = 0x2000,
        grdoAutoExpandReportTree = 0x4000,
        grdoShowDetailGridToolbar = 0x1000000,
        grdoShowDetailGridColumnRuler = 0x2000000,
        grdoCanModifyDBSettings = 0x4000000,
        /// <summary>
        /// This group (0x100000–0x800000) is listed after the higher 0x1000000 group, but only the
        /// values reach the COM side. Bits 0x40, 0x80 and 0x8000–0x80000 are unassigned.
        /// </summary>
        grdoShowDTCollectionBtns = 0x100000,
        grdoCanAutoGenFields = 0x200000,
        grdoCanAutoGenColumns = 0x400000,
        grdoCanAutoGenParameters = 0x800000
    }
}
