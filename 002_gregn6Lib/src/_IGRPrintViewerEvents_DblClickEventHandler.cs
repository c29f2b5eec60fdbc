/*
 * Delegate for the print viewer's parameterless DblClick event, hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRPrintViewerEvents_DblClickEventHandler();
}
