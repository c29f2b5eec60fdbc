// ReleaseAllSinks() that the event providers' Dispose calls.
namespace gregn6Lib
{
    internal sealed partial class _IGridppReportEvents_EventProvider
    {
        // Called by Dispose: unadvises every sink still connected and releases the connection point.
        private void ReleaseAllSinks()
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    return;
                foreach (_IGridppReportEvents_SinkHelper helper in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }
    }

    internal sealed partial class _IGRDisplayViewerEvents_EventProvider
    {
        // Called by Dispose: unadvises every sink still connected and releases the connection point.
        private void ReleaseAllSinks()
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    return;
                foreach (_IGRDisplayViewerEvents_SinkHelper helper in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }
    }
}
