/*
 * Delegate matching CurPageChange, which passes only the new page number as an int.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRPrintViewerEvents_CurPageChangeEventHandler([In] int NewCurPageNo);
}
