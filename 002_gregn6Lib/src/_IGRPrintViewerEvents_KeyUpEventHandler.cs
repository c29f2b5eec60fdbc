/*
 * Delegate matching KeyUp, taking a GRShiftStates value and an int key code; hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRPrintViewerEvents_KeyUpEventHandler([In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int Key);
}
