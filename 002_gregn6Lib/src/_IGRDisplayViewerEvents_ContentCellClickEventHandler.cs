/*
 * Delegate matching ContentCellClick, which receives the IGRColumnContentCell sender; hidden from
 * COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_ContentCellClickEventHandler([In, MarshalAs(UnmanagedType.Interface)] IGRColumnContentCell pSender);
}
