/*
 * Delegate for the parameterless PageDblClick event, kept out of COM by ComVisible(false).
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRPrintViewerEvents_PageDblClickEventHandler();
}
