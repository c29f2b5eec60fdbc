/*
 * Delegate matching RulerDblClick, whose bool argument tells which ruler; hidden from COM.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRPrintViewerEvents_RulerDblClickEventHandler([In] bool IsHorzRuler);
}
