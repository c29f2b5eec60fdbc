/*
 * Delegate matching SelectionCellChange, which carries only the old row and column.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_SelectionCellChangeEventHandler([In] int OldRow, [In] int OldCol);
}
