/*
 * Delegate matching ControlDblClick, which receives the IGRControl sender; hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_ControlDblClickEventHandler([MarshalAs(UnmanagedType.Interface), In] IGRControl pSender);
}
