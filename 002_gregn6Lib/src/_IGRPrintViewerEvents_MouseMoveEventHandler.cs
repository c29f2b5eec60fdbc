/*
 * Delegate matching MouseMove, taking a shift enum plus int x and y, with no button argument.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRPrintViewerEvents_MouseMoveEventHandler([In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int xPos, [In] int yPos);
}
