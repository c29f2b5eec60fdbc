/*
 * Delegate matching the display viewer's ToolbarCommandClick, typed with GRToolControlType2;
 * hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_ToolbarCommandClickEventHandler([In, ComAliasName("gregn6Lib.GRToolControlType2")] GRToolControlType2 ControlType);
}
