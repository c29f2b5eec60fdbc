/*
 * Parameterless handler type matching the InspectorChange event, DispId 4.
 */
namespace grdes6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDesignerEvents_InspectorChangeEventHandler();
}
