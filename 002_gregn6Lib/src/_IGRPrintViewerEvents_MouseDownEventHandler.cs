/*
 * Delegate matching MouseDown, taking button and shift enums plus int x and y positions, marshaled
 * the same way; hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRPrintViewerEvents_MouseDownEventHandler([In, ComAliasName("gregn6Lib.GRMouseButton")] GRMouseButton Button, [In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int xPos, [In] int yPos);
}
