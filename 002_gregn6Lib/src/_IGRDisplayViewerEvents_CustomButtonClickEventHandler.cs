/*
 * Delegate matching CustomButtonClick, which passes BtnID as an int; hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_CustomButtonClickEventHandler([In] int BtnID);
}
