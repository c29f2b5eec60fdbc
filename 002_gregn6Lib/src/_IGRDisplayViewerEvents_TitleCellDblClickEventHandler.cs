/*
 * Delegate matching TitleCellDblClick, which receives the IGRColumnTitleCell sender; hidden from
 * COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_TitleCellDblClickEventHandler([In, MarshalAs(UnmanagedType.Interface)] IGRColumnTitleCell pSender);
}
