/*
 * Parameterless handler type matching the DataChange event, DispId 5.
 */
namespace grdes6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDesignerEvents_DataChangeEventHandler();
}
