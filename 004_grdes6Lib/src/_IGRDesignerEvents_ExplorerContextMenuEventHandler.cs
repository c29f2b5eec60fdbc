/*
 * Parameterless handler type matching the ExplorerContextMenu event, DispId 3.
 */
namespace grdes6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDesignerEvents_ExplorerContextMenuEventHandler();
}
