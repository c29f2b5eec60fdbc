/*
 * Bridges the designer's COM event interface to .NET delegates through the connection-point
 * protocol. The provider finds the designer's connection point lazily, on the first handler added.
 * It then advises one new sink helper per handler, stores the returned cookie in that helper and
 * keeps the helper in a list. When the designer raises an event, COM calls the matching method on
 * every advised helper, and each helper invokes only the one delegate it holds. Removing a handler
 * unadvises the first helper whose delegate equals it, and removing the last helper releases the
 * connection point, so the next add starts again from the lookup; all adds and removes lock on the
 * provider instance.
 */
namespace grdes6Lib
{
    /// <summary>
    /// Hidden in the type library and given no class interface, so COM sees the helper only through
    /// the _IGRDesignerEvents interface it implements, which is the object the provider passes to
    /// Advise.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class _IGRDesignerEvents_SinkHelper : _IGRDesignerEvents
    {
        /// <summary>
        /// Each delegate field backs one event; the provider sets exactly one of them on each
        /// helper it creates and leaves the rest null, so one helper carries one subscribed
        /// handler.
        /// </summary>
        public _IGRDesignerEvents_LayoutPanelContextMenuEventHandler m_LayoutPanelContextMenuDelegate = null;
        public _IGRDesignerEvents_InspectorContextMenuEventHandler m_InspectorContextMenuDelegate = null;
        public _IGRDesignerEvents_ExplorerContextMenuEventHandler m_ExplorerContextMenuDelegate = null;
        public _IGRDesignerEvents_InspectorChangeEventHandler m_InspectorChangeDelegate = null;
        public _IGRDesignerEvents_DataChangeEventHandler m_DataChangeDelegate = null;
        public _IGRDesignerEvents_OpenReportEventHandler m_OpenReportDelegate = null;
        public _IGRDesignerEvents_SaveReportEventHandler m_SaveReportDelegate = null;
        public _IGRDesignerEvents_BeforeDoActionEventHandler m_BeforeDoActionDelegate = null;
        public _IGRDesignerEvents_RequestDataEventHandler m_RequestDataDelegate = null;
        /// <summary>
        /// Cookie returned by Advise for this helper's subscription; the remove methods pass it
        /// back to Unadvise, and the provider stores it before the helper goes into its list.
        /// </summary>
        public int m_dwCookie = 0;

        /// <summary>
        /// Internal, so only this assembly creates helpers; a helper receives events only after the
        /// provider has advised it on a connection point.
        /// </summary>
        internal _IGRDesignerEvents_SinkHelper()
        {
        }

        /// <summary>
        /// COM calls this on every advised helper; the null check makes the call a no-op on helpers
        /// that were created for a different event.
        /// </summary>
        public void LayoutPanelContextMenu()
        {
            if ((m_LayoutPanelContextMenuDelegate != null))
            {
                m_LayoutPanelContextMenuDelegate();
            }
        }

        /// <summary>
        /// Same forwarding as the layout panel menu, using the inspector menu delegate; no
        /// arguments cross from COM.
        /// </summary>
        public void InspectorContextMenu()
        {
            if ((m_InspectorContextMenuDelegate != null))
            {
                m_InspectorContextMenuDelegate();
            }
        }

        /// <summary>
        /// Forwards the explorer context menu event only when this helper was made for it.
        /// </summary>
        public void ExplorerContextMenu()
        {
            if ((m_ExplorerContextMenuDelegate != null))
            {
                m_ExplorerContextMenuDelegate();
            }
        }

        /// <summary>
        /// Forwards inspector changes; like all the parameterless events, the handler learns only
        /// that the event happened and gets no details from this call.
        /// </summary>
        public void InspectorChange()
        {
            if ((m_InspectorChangeDelegate != null))
            {
                m_InspectorChangeDelegate();
            }
        }

        /// <summary>
        /// Forwards the data change event to this helper's handler, if it holds one.
        /// </summary>
        public void DataChange()
        {
            if ((m_DataChangeDelegate != null))
            {
                m_DataChangeDelegate();
            }
        }

        /// <summary>
        /// The handler runs inline, so the designer's COM call does not return until the open
        /// report handler finishes.
        /// </summary>
        public void OpenReport()
        {
            if ((m_OpenReportDelegate != null))
            {
                m_OpenReportDelegate();
            }
        }

        /// <summary>
        /// Forwards the save report event in the same synchronous way, through the helper's single
        /// save delegate.
        /// </summary>
        public void SaveReport()
        {
            if ((m_SaveReportDelegate != null))
            {
                m_SaveReportDelegate();
            }
        }

        /// <summary>
        /// Passes the action code through unchanged; a value with no named GRDesignerAction member
        /// still reaches the handler as that number.
        /// </summary>
        public void BeforeDoAction(GRDesignerAction a)
        {
            if ((m_BeforeDoActionDelegate != null))
            {
                m_BeforeDoActionDelegate(a);
            }
        }

        /// <summary>
        /// Passes the designer's argument through as a plain object, without inspecting or
        /// converting it.
        /// </summary>
        public void RequestData(object a)
        {
            if ((m_RequestDataDelegate != null))
            {
                m_RequestDataDelegate(a);
            }
        }
    }

    internal sealed partial class _IGRDesignerEvents_EventProvider : _IGRDesignerEvents_Event, System.IDisposable
    {
        /// <summary>
        /// Designer object cast to the container interface; kept for the provider's whole life
        /// because Init may run again after the last handler is removed.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Sink helpers currently advised, one per added handler; null before the first add and
        /// after the last remove, and always set or cleared together with m_ConnectionPoint.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Connection point for the designer's event interface; null means not connected, which the
        /// add methods test to decide whether Init must run first.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Looks up the connection point and starts an empty helper list; only the add methods call
        /// it, under the provider lock, when m_ConnectionPoint is null.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tempConnectionPoint = null;
            // These sixteen bytes form the interface ID of the event interface the helpers
            // implement; the designer must expose a connection point under this ID.
            System.Guid tempGuid = new System.Guid(new byte[] {
                    244, 
                    146, 
                    159, 
                    184, 
                    88, 
                    94, 
                    62, 
                    65, 
                    142, 
                    115, 
                    74, 
                    11, 
                    40, 
                    185, 
                    233, 
                    191});
            // If the designer has no connection point for that ID, the failure surfaces as an
            // exception, m_ConnectionPoint stays null, and a later add tries the lookup again.
            m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            m_ConnectionPoint = tempConnectionPoint;
            // The list is created only here, so it exists exactly while a connection point is
            // held.
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Subscribes one handler by advising a brand-new helper; adding the same handler twice
        /// creates two helpers, and the handler then runs twice per event.
        /// </summary>
        public void add_LayoutPanelContextMenu(_IGRDesignerEvents_LayoutPanelContextMenuEventHandler handler)
        {
            // Locks on the provider itself, so concurrent adds and removes cannot interleave the
            // Init, Advise and list updates.
            System.Threading.Monitor.Enter(this);
            try
            {
                // Connects lazily: on the first add, or on the first add after the last handler
                // was removed.
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                {
                    _IGRDesignerEvents_SinkHelper helper = new _IGRDesignerEvents_SinkHelper();
                    int dwCookie = 0;
                    // If Advise throws, the helper is never added to the list, and the finally
                    // block still releases the lock.
                    m_ConnectionPoint.Advise(((object)(helper)), out dwCookie);
                    // The cookie is recorded before the helper is listed, because removal needs it
                    // for Unadvise.
                    helper.m_dwCookie = dwCookie;
                    helper.m_LayoutPanelContextMenuDelegate = handler;
                    m_aEventSinkHelpers.Add(helper);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes the first helper whose delegate equals the handler; an unknown handler, or
        /// a call before any add, changes nothing.
        /// </summary>
        public void remove_LayoutPanelContextMenu(_IGRDesignerEvents_LayoutPanelContextMenuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    // The count is taken before removal; because the loop breaks right after
                    // RemoveAt, the shifted indices are never read.
                    int eventCount = m_aEventSinkHelpers.Count;
                    for (int index = 0; (index < eventCount); index = (index + 1))
                    {
                        _IGRDesignerEvents_SinkHelper helper = ((_IGRDesignerEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                        if (((helper.m_LayoutPanelContextMenuDelegate != null)
                                    && helper.m_LayoutPanelContextMenuDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // An eventCount above 1 means other helpers, for any event, are still
                            // advised, so the connection is kept. For example, with two helpers,
                            // removing one keeps the point, while with one helper the point is
                            // released.
                            if ((eventCount > 1))
                            {
                                break;
                            }
                            // The last helper is gone, so the connection point is released and
                            // both fields are cleared; the next add runs Init again and gets a
                            // fresh list.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same lazy connect and per-handler helper as the layout panel menu, storing the handler
        /// in the inspector menu field.
        /// </summary>
        public void add_InspectorContextMenu(_IGRDesignerEvents_InspectorContextMenuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                {
                    _IGRDesignerEvents_SinkHelper helper = new _IGRDesignerEvents_SinkHelper();
                    int dwCookie = 0;
                    // Each handler gets its own cookie from this Advise call, even when several
                    // handlers share the same event.
                    m_ConnectionPoint.Advise(((object)(helper)), out dwCookie);
                    helper.m_dwCookie = dwCookie;
                    helper.m_InspectorContextMenuDelegate = handler;
                    m_aEventSinkHelpers.Add(helper);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Matches only on the inspector menu field, so a delegate added for another event is never
        /// removed here.
        /// </summary>
        public void remove_InspectorContextMenu(_IGRDesignerEvents_InspectorContextMenuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int eventCount = m_aEventSinkHelpers.Count;
                    for (int index = 0; (index < eventCount); index = (index + 1))
                    {
                        _IGRDesignerEvents_SinkHelper helper = ((_IGRDesignerEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                        if (((helper.m_InspectorContextMenuDelegate != null)
                                    && helper.m_InspectorContextMenuDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // The count covers helpers of all events, so the connection point is
                            // released only when no handler of any kind is left.
                            if ((eventCount > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Explorer menu subscription; the helper is listed only after Advise succeeds.
        /// </summary>
        public void add_ExplorerContextMenu(_IGRDesignerEvents_ExplorerContextMenuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                {
                    _IGRDesignerEvents_SinkHelper helper = new _IGRDesignerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(((object)(helper)), out dwCookie);
                    helper.m_dwCookie = dwCookie;
                    helper.m_ExplorerContextMenuDelegate = handler;
                    m_aEventSinkHelpers.Add(helper);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes at most one explorer menu helper per call, even if the handler was added more
        /// than once.
        /// </summary>
        public void remove_ExplorerContextMenu(_IGRDesignerEvents_ExplorerContextMenuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int eventCount = m_aEventSinkHelpers.Count;
                    for (int index = 0; (index < eventCount); index = (index + 1))
                    {
                        _IGRDesignerEvents_SinkHelper helper = ((_IGRDesignerEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                        if (((helper.m_ExplorerContextMenuDelegate != null)
                                    && helper.m_ExplorerContextMenuDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if ((eventCount > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Inspector change subscription, following the same steps: lock, connect lazily, then
        /// advise.
        /// </summary>
        public void add_InspectorChange(_IGRDesignerEvents_InspectorChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                {
                    _IGRDesignerEvents_SinkHelper helper = new _IGRDesignerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(((object)(helper)), out dwCookie);
                    helper.m_dwCookie = dwCookie;
                    helper.m_InspectorChangeDelegate = handler;
                    m_aEventSinkHelpers.Add(helper);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same removal rule; an unmatched handler leaves the list and the connection as they are.
        /// </summary>
        public void remove_InspectorChange(_IGRDesignerEvents_InspectorChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int eventCount = m_aEventSinkHelpers.Count;
                    for (int index = 0; (index < eventCount); index = (index + 1))
                    {
                        _IGRDesignerEvents_SinkHelper helper = ((_IGRDesignerEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                        if (((helper.m_InspectorChangeDelegate != null)
                                    && helper.m_InspectorChangeDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if ((eventCount > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Data change subscription; each call adds one more COM connection on the same point.
        /// </summary>
        public void add_DataChange(_IGRDesignerEvents_DataChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                {
                    _IGRDesignerEvents_SinkHelper helper = new _IGRDesignerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(((object)(helper)), out dwCookie);
                    helper.m_dwCookie = dwCookie;
                    helper.m_DataChangeDelegate = handler;
                    m_aEventSinkHelpers.Add(helper);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvise uses the matched helper's own cookie, so the subscriptions of other handlers
        /// stay intact.
        /// </summary>
        public void remove_DataChange(_IGRDesignerEvents_DataChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int eventCount = m_aEventSinkHelpers.Count;
                    for (int index = 0; (index < eventCount); index = (index + 1))
                    {
                        _IGRDesignerEvents_SinkHelper helper = ((_IGRDesignerEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                        if (((helper.m_DataChangeDelegate != null)
                                    && helper.m_DataChangeDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if ((eventCount > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Open report subscription, with its own helper and cookie.
        /// </summary>
        public void add_OpenReport(_IGRDesignerEvents_OpenReportEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                {
                    _IGRDesignerEvents_SinkHelper helper = new _IGRDesignerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(((object)(helper)), out dwCookie);
                    helper.m_dwCookie = dwCookie;
                    helper.m_OpenReportDelegate = handler;
                    m_aEventSinkHelpers.Add(helper);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// The release step at the end runs only when this removal empties the whole list.
        /// </summary>
        public void remove_OpenReport(_IGRDesignerEvents_OpenReportEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int eventCount = m_aEventSinkHelpers.Count;
                    for (int index = 0; (index < eventCount); index = (index + 1))
                    {
                        _IGRDesignerEvents_SinkHelper helper = ((_IGRDesignerEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                        if (((helper.m_OpenReportDelegate != null)
                                    && helper.m_OpenReportDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if ((eventCount > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Save report subscription, guarded by the provider lock like every add.
        /// </summary>
        public void add_SaveReport(_IGRDesignerEvents_SaveReportEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                {
                    _IGRDesignerEvents_SinkHelper helper = new _IGRDesignerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(((object)(helper)), out dwCookie);
                    helper.m_dwCookie = dwCookie;
                    helper.m_SaveReportDelegate = handler;
                    m_aEventSinkHelpers.Add(helper);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Save report removal; a null handler matches nothing, because Equals on a delegate
        /// returns false for null.
        /// </summary>
        public void remove_SaveReport(_IGRDesignerEvents_SaveReportEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int eventCount = m_aEventSinkHelpers.Count;
                    for (int index = 0; (index < eventCount); index = (index + 1))
                    {
                        _IGRDesignerEvents_SinkHelper helper = ((_IGRDesignerEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                        if (((helper.m_SaveReportDelegate != null)
                                    && helper.m_SaveReportDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if ((eventCount > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Action subscription; the helper hands the GRDesignerAction argument to this handler on
        /// each call.
        /// </summary>
        public void add_BeforeDoAction(_IGRDesignerEvents_BeforeDoActionEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                {
                    _IGRDesignerEvents_SinkHelper helper = new _IGRDesignerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(((object)(helper)), out dwCookie);
                    helper.m_dwCookie = dwCookie;
                    helper.m_BeforeDoActionDelegate = handler;
                    m_aEventSinkHelpers.Add(helper);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Compares delegates with Equals, so a new delegate built over the same method and target
        /// still removes the earlier subscription.
        /// </summary>
        public void remove_BeforeDoAction(_IGRDesignerEvents_BeforeDoActionEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int eventCount = m_aEventSinkHelpers.Count;
                    for (int index = 0; (index < eventCount); index = (index + 1))
                    {
                        _IGRDesignerEvents_SinkHelper helper = ((_IGRDesignerEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                        if (((helper.m_BeforeDoActionDelegate != null)
                                    && helper.m_BeforeDoActionDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if ((eventCount > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Request data subscription; the helper's handler receives the designer's object argument.
        /// </summary>
        public void add_RequestData(_IGRDesignerEvents_RequestDataEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                {
                    _IGRDesignerEvents_SinkHelper helper = new _IGRDesignerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(((object)(helper)), out dwCookie);
                    helper.m_dwCookie = dwCookie;
                    helper.m_RequestDataDelegate = handler;
                    m_aEventSinkHelpers.Add(helper);
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// The last removal of any kind, including this one, drops the connection point and the
        /// list together.
        /// </summary>
        public void remove_RequestData(_IGRDesignerEvents_RequestDataEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int eventCount = m_aEventSinkHelpers.Count;
                    for (int index = 0; (index < eventCount); index = (index + 1))
                    {
                        _IGRDesignerEvents_SinkHelper helper = ((_IGRDesignerEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                        if (((helper.m_RequestDataDelegate != null)
                                    && helper.m_RequestDataDelegate.Equals(handler)))
                        {
                            m_aEventSinkHelpers.RemoveAt(index);
                            m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if ((eventCount > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Only stores the designer object cast to the container interface; the cast fails here if
        /// the object does not support connection points, and no connection is made until the first
        /// add.
        /// </summary>
        public _IGRDesignerEvents_EventProvider(object connectionPointContainer)
        {
            m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(connectionPointContainer));
        }

        /// <summary>
        /// Releases every sink, then suppresses finalization so the garbage collector
        /// does not run it a second time.
        /// </summary>
        public void Dispose()
        {
            ReleaseAllSinks();
            System.GC.SuppressFinalize(this);
        }
    }

    /// <summary>
    /// The GUID attribute ties the enum to its type-library definition, and the numeric values must
    /// match what the designer sends through BeforeDoAction.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("753DC02E-2966-4127-AF11-A78C6916E274")]
    public enum GRDesignerAction
    {
        /// <summary>
        /// Values are grouped by hundreds: 100s editing, 200s automatic sizing and generation plus
        /// section moves, 300s setup dialogs and report collections, 351 to 370 free-grid cells,
        /// rows and columns, 400s inserting sections and items, 500s alignment, sizing, spacing and
        /// z-order, and 600s font and text alignment and orientation.
        /// </summary>
        grdaEditUndo = 101,
        grdaEditRedo = 102,
        grdaEditCut = 103,
        grdaEditPaste = 104,
        grdaEditCopy = 105,
        grdaEditDelete = 106,
        grdaEditSelectAll = 107,
        grdaAutoSizeControl = 201,
        grdaAutoGenColumn = 202,
        /// <summary>
        /// The section moves 204 and 205 sit between the generation values 202 and 206, and 203 is
        /// declared further down.
        /// </summary>
        grdaSectionMoveUp = 204,
        grdaSectionMoveDown = 205,
        grdaAutoGenParameter = 206,
        grdaSetupDBQuery = 302,
        /// <summary>
        /// Declared out of numeric order; its value belongs with the 200s generation actions, since
        /// declaration order has no effect on explicit values.
        /// </summary>
        grdaAutoGenField = 203,
        grdaSetupParamDBQuery = 310,
        grdaSetupRecordsetDBQuery = 311,
        grdaAutoGenRecordsetField = 207,
        grdaReportPaperSetting = 301,
        grdaReportParameterCollection = 303,
        grdaReportGroupCollection = 304,
        grdaReportColumnCollection = 305,
        grdaReportFieldCollection = 306,
        grdaReportColumnTitleLayout = 307,
        grdaBrowseScriptCode = 308,
        grdaExitSubReportDesign = 309,
        grdaZoomSetting = 313,
        /// <summary>
        /// The free-grid actions run from 351 to 364, with a gap before 370 for automatic section
        /// height.
        /// </summary>
        grdaFreeGridCellMerge = 351,
        grdaFreeGridCellSplit = 352,
        grdaFreeGridColumnInsertLeft = 353,
        grdaFreeGridColumnInsertRight = 354,
        grdaFreeGridColumnMoveLeft = 355,
        grdaFreeGridColumnMoveRight = 356,
        grdaFreeGridColumnMoveTo = 357,
        grdaFreeGridRowInsertUp = 358,
        grdaFreeGridRowInsertDown = 359,
        grdaFreeGridRowMoveUp = 360,
        grdaFreeGridRowMoveDown = 361,
        grdaFreeGridRowMoveTo = 362,
        grdaFreeGridColumnDelete = 363,
        grdaFreeGridRowDelete = 364,
        grdaFreeGridSectionAutoHeight = 370,
        grdaInsertReportHeader = 401,
        grdaInsertReportFooter = 402,
        grdaInsertPageHeader = 403,
        grdaInsertPageFooter = 404,
        grdaInsertDetailGrid = 405,
        grdaInsertGroup = 406,
        grdaInsertField = 407,
        grdaInsertColumn = 408,
        grdaInsertParameter = 409,
        grdaFormatAlignLeft = 501,
        grdaFormatAlignRight = 502,
        grdaFormatAlignCenter = 503,
        grdaFormatAlignTop = 504,
        grdaFormatAlignMiddle = 505,
        grdaFormatAlignBottom = 506,
        grdaFormatAlignToGrid = 507,
        grdaFormatSizeSameWidth = 508,
        grdaFormatSizeSameHeight = 509,
        grdaFormatSizeSameBoth = 510,
        grdaFormatSizeToGrid = 511,
        grdaFormatSpaceEquallyVertical = 512,
        grdaFormatSpaceIncreaseVertical = 513,
        grdaFormatSpaceDecreaseVertical = 514,
        grdaFormatSpaceEquallyHorizontal = 515,
        grdaFormatSpaceIncreaseHorizontal = 516,
        grdaFormatSpaceDecreaseHorizontal = 517,
        grdaFormatSpaceRemoveHorizontal = 518,
        grdaFormatSpaceRemoveVertical = 519,
        grdaFormatOrderBringToFront = 520,
        grdaFormatOrderSendToBack = 521,
        /// <summary>
        /// Strikethrough takes 600, just below bold at 601, and opens the font and text block.
        /// </summary>
        grdaFormatFontStrikethrough = 600,
        grdaFormatFontBold = 601,
        grdaFormatFontItalic = 602,
        grdaFormatFontUnderline = 603,
        grdaFormatTextAlignTopLeft = 604,
        grdaFormatTextAlignTopCenter = 605,
        grdaFormatTextAlignTopRight = 606,
        grdaFormatTextAlignMiddleLeft = 607,
        grdaFormatTextAlignMiddleCenter = 608,
        grdaFormatTextAlignMiddleRight = 609,
        grdaFormatTextAlignBottomLeft = 610,
        grdaFormatTextAlignBottomCenter = 611,
        grdaFormatTextAlignBottomRight = 612,
        /// <summary>
        /// The single-axis text alignments 621 to 627 are declared before the orientations 613 to
        /// 620 but numbered after them.
        /// </summary>
        grdaFormatTextAlignLeft = 621,
        grdaFormatTextAlignCenter = 622,
        grdaFormatTextAlignRight = 623,
        grdaFormatTextAlignJustify = 624,
        grdaFormatTextAlignTop = 625,
        grdaFormatTextAlignMiddle = 626,
        grdaFormatTextAlignBottom = 627,
        grdaFormatTextOrientationDefault = 613,
        grdaFormatTextOrientationU2DL2R0 = 614,
        grdaFormatTextOrientationD2UL2R1 = 615,
        grdaFormatTextOrientationU2DR2L0 = 616,
        grdaFormatTextOrientationU2DR2L1 = 617,
        grdaFormatTextOrientationInvert = 618,
        grdaFormatTextOrientationL2RD2U0 = 619,
        grdaFormatTextOrientationL2RD2U1 = 620,
    }
}
