/*
 * Delegate matching the print viewer's ToolbarCommandClick, typed with GRToolControlType, not
 * GRToolControlType2.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRPrintViewerEvents_ToolbarCommandClickEventHandler([In, ComAliasName("gregn6Lib.GRToolControlType")] GRToolControlType ControlType);
}
