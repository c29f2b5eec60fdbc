/*
 * Delegate matching TitleCellClick, which receives the IGRColumnTitleCell sender; hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_TitleCellClickEventHandler([In, MarshalAs(UnmanagedType.Interface)] IGRColumnTitleCell pSender);
}
