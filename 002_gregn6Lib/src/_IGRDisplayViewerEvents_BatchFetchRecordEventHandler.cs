/*
 * Delegate for the parameterless BatchFetchRecord event, kept out of COM by ComVisible(false).
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDisplayViewerEvents_BatchFetchRecordEventHandler();
}
