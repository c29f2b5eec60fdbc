/*
 * Delegate matching KeyPress; its signed byte Key makes codes above 127 negative.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRPrintViewerEvents_KeyPressEventHandler([In] sbyte Key);
}
