/*
 * Delegate for the display viewer's parameterless Click event, hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_ClickEventHandler();
}
