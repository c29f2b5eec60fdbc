/*
 * Bridges .NET event subscriptions to the print viewer's COM connection point. Each add_ method
 * wraps one handler in its own new sink helper, registers that helper with Advise and keeps the
 * returned cookie. Each remove_ method finds the helper holding an equal delegate, unregisters it
 * with Unadvise and drops it. The connection point is looked up lazily by Init on the first add,
 * using the container given to the constructor. It is released once the last helper of any event
 * kind is removed, so a later add looks it up again. All adds and removes share m_ConnectionPoint
 * and m_aEventSinkHelpers and serialize on the instance's monitor.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Collections;
    using System.Threading;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

     internal sealed partial class _IGRPrintViewerEvents_EventProvider : _IGRPrintViewerEvents_Event, IDisposable
    {
        /// <summary>
        /// One sink helper per successful add call, in subscription order, across all event kinds
        /// together. It is null before the first add and again after the last remove, which is why
        /// every remove_ method tests it for null first.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Doubles as the "connected" flag: null means Init has not run yet, or the last
        /// subscription was removed and the object was released. Every add_ method calls Init when
        /// it sees null.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Set once by the constructor and never cleared, so Init can look the connection point up
        /// again after a full teardown has nulled m_ConnectionPoint.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Looks up the connection point for the viewer's outgoing event interface and starts a
        /// fresh, empty helper list. It is called only from the add_ methods while the monitor is
        /// held and m_ConnectionPoint is null.
        /// </summary>
        private void Init()
        {
            IConnectionPoint iConnectionPoint = null;
            // FindConnectionPoint takes the interface id of the outgoing interface by reference,
            // so it is built into a local first; the 16 bytes are passed as the Guid constructor's
            // byte-array form.
            Guid iid = new Guid(new byte[] { 0xa1, 0x20, 0xe9, 0xa9, 0x22, 0xc7, 0x81, 0x4a, 0x9f, 0xcf, 0x4d, 0x5e, 0xbf, 0xfa, 0x21, 0xf4 });
            // A failing lookup surfaces as an exception here, before either field changes. That
            // leaves m_ConnectionPoint null, so the next add retries Init.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref iid, out iConnectionPoint);
            // Assigned before the list is created: if the lookup threw, neither field has been
            // touched.
            this.m_ConnectionPoint = iConnectionPoint;
            // Replaces the list even if one existed. After a teardown both fields are null
            // together, so no live helpers are lost.
            this.m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// Only stores the container. No COM call is made until the first handler is added, so
        /// creating a provider that never gets subscribers costs nothing on the connection-point
        /// side.
        /// </summary>
        public _IGRPrintViewerEvents_EventProvider(object container)
        {
            // The cast runs immediately, so an object that does not implement
            // IConnectionPointContainer fails here with InvalidCastException rather than later
            // inside Init.
            this.m_ConnectionPointContainer = (IConnectionPointContainer) container;
        }

        /// <summary>
        /// Subscribes a Click handler. Every call creates a separate helper with its own cookie,
        /// even for a handler already added, so adding the same delegate twice means the component
        /// calls it twice until it is removed twice.
        /// </summary>
        public void add_Click(_IGRPrintViewerEvents_ClickEventHandler handler)
        {
            // Locks on the provider itself. Every add_ and remove_ method takes the same lock, so
            // the lazy Init, the Advise and the list update happen as one step relative to other
            // subscribers.
            Monitor.Enter(this);
            try
            {
                // A null connection point means either no add has happened yet or the last remove
                // released it; both cases need a fresh lookup.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                // A new helper per subscription is what lets each handler be removed on its own,
                // because each one gets its own Advise cookie.
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                // Hands the helper to the component as the event sink. If Advise throws, the
                // helper is never stored, and the finally block still releases the lock.
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                // The cookie is the only value Unadvise accepts later, so it must be kept on the
                // helper that owns the subscription.
                helper.m_dwCookie = pdwCookie;
                // Only this one delegate field is set on the helper. remove_Click checks only this
                // field, which keeps handlers of other event kinds from matching.
                helper.m_ClickDelegate = handler;
                // Stored only after Advise succeeded, so every entry in the list corresponds to a
                // live registration with a valid cookie.
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                // Runs whether or not Init or Advise threw, so a failed subscription does not
                // leave the provider locked.
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a CloseButtonClick handler with the same steps as add_Click: lazy Init, one
        /// new helper, Advise, store the cookie, then attach this delegate to
        /// m_CloseButtonClickDelegate.
        /// </summary>
        public void add_CloseButtonClick(_IGRPrintViewerEvents_CloseButtonClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    // Also reached after every subscription of every kind has been removed,
                    // because the last remove nulls m_ConnectionPoint.
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // remove_CloseButtonClick later matches this handler through this field only.
                helper.m_CloseButtonClickDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a CurPageChange handler. The helper is appended to the shared list, so its
        /// position reflects the order of adds across all event kinds.
        /// </summary>
        public void add_CurPageChange(_IGRPrintViewerEvents_CurPageChangeEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                // Each Advise call produces a separate registration with the component, one per
                // helper.
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // Set after Advise has returned, using the helper object that was just registered.
                helper.m_CurPageChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a CustomButtonClick handler. It uses the same shared connection point as
        /// every other event kind; only the delegate field differs.
        /// </summary>
        public void add_CustomButtonClick(_IGRPrintViewerEvents_CustomButtonClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                // The out cookie overwrites the local 0; that 0 is never passed to Unadvise,
                // because the helper is stored only after Advise returns.
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // A later remove_CustomButtonClick compares against this exact delegate with
                // Equals.
                helper.m_CustomButtonClickDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a DblClick handler. Like every add, it never checks for duplicates, so the
        /// list can hold several helpers with equal delegates.
        /// </summary>
        public void add_DblClick(_IGRPrintViewerEvents_DblClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                // Registers the new helper as an additional sink on the same connection point;
                // earlier sinks stay registered.
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                helper.m_DblClickDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a KeyDown handler using the lazy-connect, Advise and store sequence shared by
        /// all add_ methods.
        /// </summary>
        public void add_KeyDown(_IGRPrintViewerEvents_KeyDownEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    // Init also recreates the helper list, which is null after a full teardown.
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // Only m_KeyDownDelegate is filled in, so remove_KeyUp or remove_KeyPress never
                // remove this helper, even when passed an equal delegate.
                helper.m_KeyDownDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a KeyPress handler; each call costs one Advise round trip to the component.
        /// </summary>
        public void add_KeyPress(_IGRPrintViewerEvents_KeyPressEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                // Kept with the helper so remove_KeyPress can Unadvise exactly this registration
                // and no other.
                helper.m_dwCookie = pdwCookie;
                helper.m_KeyPressDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a KeyUp handler. The lock is held for the whole sequence, so a concurrent
        /// remove cannot release the connection point between the null check and Advise.
        /// </summary>
        public void add_KeyUp(_IGRPrintViewerEvents_KeyUpEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // This field is the one remove_KeyUp tests.
                helper.m_KeyUpDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a MouseDown handler; the helper list grows by exactly one entry on success
        /// and is unchanged on failure.
        /// </summary>
        public void add_MouseDown(_IGRPrintViewerEvents_MouseDownEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // Only this delegate field is filled in.
                helper.m_MouseDownDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a MouseMove handler with the same sequence as the other add_ methods.
        /// </summary>
        public void add_MouseMove(_IGRPrintViewerEvents_MouseMoveEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                // Cookie stored on the same helper that was passed to Advise.
                helper.m_dwCookie = pdwCookie;
                helper.m_MouseMoveDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a MouseUp handler. The provider must exist already; the constructor has to
        /// have received the component as the container.
        /// </summary>
        public void add_MouseUp(_IGRPrintViewerEvents_MouseUpEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // Matched later only by remove_MouseUp.
                helper.m_MouseUpDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a PageClick handler.
        /// </summary>
        public void add_PageClick(_IGRPrintViewerEvents_PageClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    // First subscriber of any kind pays for the connection-point lookup; later
                    // adds skip it.
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                helper.m_PageClickDelegate = handler;
                // Appending keeps the list and the set of registrations in step: each entry has
                // one Advise behind it.
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a PageDblClick handler using the shared add sequence.
        /// </summary>
        public void add_PageDblClick(_IGRPrintViewerEvents_PageDblClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // Only m_PageDblClickDelegate is set on this helper.
                helper.m_PageDblClickDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a RulerClick handler.
        /// </summary>
        public void add_RulerClick(_IGRPrintViewerEvents_RulerClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // remove_RulerClick finds this helper through this field.
                helper.m_RulerClickDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a RulerDblClick handler; each add yields an independent registration that is
        /// undone by one matching remove.
        /// </summary>
        public void add_RulerDblClick(_IGRPrintViewerEvents_RulerDblClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                helper.m_RulerDblClickDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a StatusChange handler.
        /// </summary>
        public void add_StatusChange(_IGRPrintViewerEvents_StatusChangeEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                // Equality on this field is what remove_StatusChange uses to find the helper.
                helper.m_StatusChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a ToolbarCommandClick handler, the last of the add_ methods, with the same
        /// lazy-connect and Advise steps.
        /// </summary>
        public void add_ToolbarCommandClick(_IGRPrintViewerEvents_ToolbarCommandClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _IGRPrintViewerEvents_SinkHelper helper = new _IGRPrintViewerEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                helper.m_ToolbarCommandClickDelegate = handler;
                // After this, m_aEventSinkHelpers.Count equals the number of live registrations on
                // the connection point.
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one Click handler: the first helper whose Click delegate equals it, in
        /// subscription order. If the handler was added twice, one call removes only one of the two
        /// registrations. A handler that was never added, or a null handler, matches nothing and
        /// leaves everything unchanged.
        /// </summary>
        public void remove_Click(_IGRPrintViewerEvents_ClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                // Null when nothing was ever added or everything was already removed; then there
                // is no connection point to Unadvise from and the call does nothing.
                if (this.m_aEventSinkHelpers != null)
                {
                    // Captures the total number of helpers of all kinds before any removal. The
                    // later count <= 1 test therefore means "this was the only subscription left",
                    // not "the last Click handler".
                    int count = this.m_aEventSinkHelpers.Count;
                    // Using the captured count is sound because the loop breaks right after the
                    // single RemoveAt, so it never reads past the shrunk list.
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // Helpers created by other add_ methods leave this field unset, so they
                        // are skipped. Example: with list [KeyDown h1, Click h2], remove_Click(h2)
                        // skips index 0 and removes index 1.
                        if ((helper.m_ClickDelegate != null) && helper.m_ClickDelegate.Equals(handler))
                        {
                            // The list entry is dropped before Unadvise. If Unadvise throws, the
                            // helper is already gone from the list, and the lock is still released
                            // by the finally block.
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            // Ends exactly the registration made for this helper, identified by
                            // the cookie Advise returned.
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Worked example: after adding Click handlers A and B, removing A sees
                            // count 2 and keeps the connection; removing B sees count 1, so the
                            // connection point is released here.
                            if (count <= 1)
                            {
                                // Drops the runtime callable wrapper's reference to the connection
                                // point once no sinks remain on it.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                // Nulling both fields together returns the provider to its initial
                                // state, so the next add runs Init and gets a fresh list.
                                this.m_aEventSinkHelpers = null;
                            }
                            // Stops after the first match so that one remove undoes exactly one
                            // add.
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes the first CloseButtonClick helper whose delegate equals the handler, with
        /// the same search and teardown as remove_Click.
        /// </summary>
        public void remove_CloseButtonClick(_IGRPrintViewerEvents_CloseButtonClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    // Counts helpers of every kind, so the teardown below happens only when this
                    // was the provider's last subscription.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // Only helpers created by add_CloseButtonClick have this field set; all
                        // others fail the null check.
                        if ((helper.m_CloseButtonClickDelegate != null) && helper.m_CloseButtonClickDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Full teardown happens only when the list held exactly this one
                            // helper.
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one CurPageChange handler. Other handlers, including other CurPageChange
        /// handlers, keep receiving events.
        /// </summary>
        public void remove_CurPageChange(_IGRPrintViewerEvents_CurPageChangeEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_CurPageChangeDelegate != null) && helper.m_CurPageChangeDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            // Unregisters just this helper's sink; the connection point stays in
                            // use while other helpers remain.
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                // Reached only when the removed helper was the last one of any
                                // kind.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one CustomButtonClick handler, the earliest-added matching one.
        /// </summary>
        public void remove_CustomButtonClick(_IGRPrintViewerEvents_CustomButtonClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // Delegate Equals compares the target object and method, so a new delegate
                        // built from the same instance method still matches.
                        if ((helper.m_CustomButtonClickDelegate != null) && helper.m_CustomButtonClickDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                // With the list null, further removes return immediately until an
                                // add recreates it.
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one DblClick handler; if no helper matches, the loop runs to the end and
        /// nothing changes.
        /// </summary>
        public void remove_DblClick(_IGRPrintViewerEvents_DblClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_DblClickDelegate != null) && helper.m_DblClickDelegate.Equals(handler))
                        {
                            // Removing by index shifts later helpers down one place, which is
                            // harmless because the loop ends right after.
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one KeyDown handler with the shared search, Unadvise and possible teardown.
        /// </summary>
        public void remove_KeyDown(_IGRPrintViewerEvents_KeyDownEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // A KeyUp or KeyPress helper never matches here, even with the same
                        // delegate instance, because only its own event field is set.
                        if ((helper.m_KeyDownDelegate != null) && helper.m_KeyDownDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Example: list [KeyDown h, MouseMove m]; remove_KeyDown(h) sees count
                            // 2, so the connection stays up for m.
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one KeyPress handler.
        /// </summary>
        public void remove_KeyPress(_IGRPrintViewerEvents_KeyPressEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_KeyPressDelegate != null) && helper.m_KeyPressDelegate.Equals(handler))
                        {
                            // The list and the registrations stay in step: one entry out, one
                            // Unadvise.
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one KeyUp handler.
        /// </summary>
        public void remove_KeyUp(_IGRPrintViewerEvents_KeyUpEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_KeyUpDelegate != null) && helper.m_KeyUpDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // One remaining helper before removal means zero after it, so nothing
                            // is left to receive events.
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one MouseDown handler, matching by delegate equality on m_MouseDownDelegate
        /// only.
        /// </summary>
        public void remove_MouseDown(_IGRPrintViewerEvents_MouseDownEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_MouseDownDelegate != null) && helper.m_MouseDownDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            // The cookie came from the Advise call in add_MouseDown for this same
                            // helper.
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one MouseMove handler.
        /// </summary>
        public void remove_MouseMove(_IGRPrintViewerEvents_MouseMoveEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_MouseMoveDelegate != null) && helper.m_MouseMoveDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            // Uses the pre-removal count, hence <= 1 rather than 0.
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one MouseUp handler.
        /// </summary>
        public void remove_MouseUp(_IGRPrintViewerEvents_MouseUpEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_MouseUpDelegate != null) && helper.m_MouseUpDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                // Leaves m_ConnectionPointContainer untouched so a later add can
                                // reconnect.
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one PageClick handler; the lock keeps a concurrent add from reading the
        /// list while it is being shortened.
        /// </summary>
        public void remove_PageClick(_IGRPrintViewerEvents_PageClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_PageClickDelegate != null) && helper.m_PageClickDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            // Stops the component from calling this helper's sink.
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one PageDblClick handler.
        /// </summary>
        public void remove_PageDblClick(_IGRPrintViewerEvents_PageDblClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // Only helpers from add_PageDblClick carry this field.
                        if ((helper.m_PageDblClickDelegate != null) && helper.m_PageDblClickDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one RulerClick handler.
        /// </summary>
        public void remove_RulerClick(_IGRPrintViewerEvents_RulerClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_RulerClickDelegate != null) && helper.m_RulerClickDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                // After this, add_RulerClick or any other add_ method finds
                                // m_ConnectionPoint null and calls Init.
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one RulerDblClick handler, the earliest matching one when duplicates exist.
        /// </summary>
        public void remove_RulerDblClick(_IGRPrintViewerEvents_RulerDblClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_RulerDblClickDelegate != null) && helper.m_RulerDblClickDelegate.Equals(handler))
                        {
                            // Removal happens under the lock, so no add can insert between the
                            // count read and this RemoveAt.
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one StatusChange handler.
        /// </summary>
        public void remove_StatusChange(_IGRPrintViewerEvents_StatusChangeEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_StatusChangeDelegate != null) && helper.m_StatusChangeDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                // Released only when no helper of any event kind still depends on
                                // it.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes one ToolbarCommandClick handler, the last of the remove_ methods, with the
        /// same first-match and teardown rules.
        /// </summary>
        public void remove_ToolbarCommandClick(_IGRPrintViewerEvents_ToolbarCommandClickEventHandler handler)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // A ToolbarCommandClick handler added twice needs two calls here to be
                        // fully removed.
                        if ((helper.m_ToolbarCommandClickDelegate != null) && helper.m_ToolbarCommandClickDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            // One match per call, as in every remove_ method.
                            break;
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unregisters every remaining sink helper and releases the connection point, returning
        /// the provider to its initial state.
        /// </summary>
        private void ReleaseAllSinks()
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _IGRPrintViewerEvents_SinkHelper helper = (_IGRPrintViewerEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unregisters all sinks and releases the connection point directly instead of waiting for
        /// garbage collection.
        /// </summary>
        public void Dispose()
        {
            this.ReleaseAllSinks();
            // Marks the object so the runtime does not call Finalize a second time when it is
            // collected.
            GC.SuppressFinalize(this);
        }
    }
}
