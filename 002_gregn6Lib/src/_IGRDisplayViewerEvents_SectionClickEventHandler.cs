/*
 * Delegate matching SectionClick, which receives the IGRSection sender; hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_SectionClickEventHandler([In, MarshalAs(UnmanagedType.Interface)] IGRSection pSender);
}
