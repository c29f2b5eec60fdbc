/*
 * Delegate matching ChartClickLegend, taking a chart sender plus series and group indices; hidden
 * from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_ChartClickLegendEventHandler([In, MarshalAs(UnmanagedType.Interface)] IGRChart pSender, [In] int SeriesIndex, [In] int GroupIndex);
}
