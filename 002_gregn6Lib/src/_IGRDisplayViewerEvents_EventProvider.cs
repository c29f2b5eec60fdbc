/*
 * Subscribes .NET delegates to the viewer component's COM event interface through the standard
 * connection-point mechanism. The provider is built around the component object, cast to
 * IConnectionPointContainer. The first add_ call looks up the connection point and creates the
 * helper list. Every add_ call then advises a new sink helper that carries one delegate, and
 * records the cookie it gets back. Each remove_ call finds the first helper holding an equal
 * delegate of its own event type, drops it from the list and unadvises its cookie; when that
 * helper was the last one, the connection point is released and both fields return to null, so a
 * later add_ starts over. All add_ and remove_ methods lock on the provider instance.
 */
namespace gregn6Lib {
	using System;
	using System.Collections;
	using System.Threading;
	using System.Runtime.InteropServices;
	using System.Runtime.InteropServices.ComTypes;

	#region Event Interface Wrapper

	/// <summary>
	///  EventProvider for Events interface <c>_IGRDisplayViewerEvents</c>
	/// </summary>
	internal sealed partial class _IGRDisplayViewerEvents_EventProvider : _IGRDisplayViewerEvents_Event, IDisposable {

		/// <summary>
		/// Set once by the constructor from the component object and never cleared here. It is the
		/// only source Init uses to look up the connection point, so it must be valid before the
		/// first add_ call.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Holds one entry for each successful add_ call, in the order they were added; each helper
		/// holds one cookie and one delegate. It is null before the first add_ call and again after
		/// the last remove_ call, and the remove_ methods treat null as "nothing registered".
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Non-null exactly while m_aEventSinkHelpers is non-null: Init sets both fields and the
		/// last remove_ call clears both. The add_ methods test this field and the remove_ methods
		/// test the list, so the two must stay in step.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;

		#region Connection Point Setup

		/// <summary>
		///  Called from the Add handlers. Sets up the connection point and the 
		///  list of sink helpers.
		/// </summary>
		private void Init() {
			// Runs only under the provider lock, and only when m_ConnectionPoint is null. The GUID
			// built from the fixed 16-byte array is the interface identifier passed to
			// FindConnectionPoint. If the lookup throws, neither field is assigned, so the next
			// add_ call runs Init again.
			IConnectionPoint pCP = null;
			Guid guid = new Guid(new byte[]  { 232,220,100,37,219,254,182,78,183,249,80,38,247,241,4,30 });
			m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);
			m_ConnectionPoint = pCP;
			// Replacing the list here loses nothing, because the list is always null whenever the
			// connection point is null; the calling add_ method appends the first helper right
			// after this.
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}

		#endregion Connection Point Setup

		#region Event _IGRDisplayViewerEvents.ClickEvent Definition

		/// <summary>
		/// Registers handler for Click events. Locking on this serialises the method with every
		/// other add_ and remove_ method, and the finally block releases the lock even if Init or
		/// Advise throws. Adding the same delegate twice creates two helpers with two cookies, so
		/// it stays registered until it has been removed twice.
		/// </summary>
		public void add_Click(_IGRDisplayViewerEvents_ClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				// Connects lazily, either on the first registration of any event type or again
				// after the last remove_ call has released the connection.
				if (m_ConnectionPoint == null) {
					Init();
				}
				// Each registration gets its own helper object, so each cookie maps to exactly one
				// delegate and can be unadvised on its own.
				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				// Advise hands the helper to the component as an event sink and returns the cookie
				// that Unadvise needs later. If Advise throws, the helper is never added to the
				// list, so the list holds only sinks that were accepted.
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				// The helper is found again later only through this Click field, which the
				// remove_Click method compares against its argument.
				helper.m_ClickDelegate = handler;
				// The helper is appended only after its cookie and delegate are stored, so every
				// helper a remove_ method finds already has both.
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Detaches the first registration whose Click delegate equals handler. Delegate equality
		/// compares the target and the method, so a newly built delegate for the same method on the
		/// same object still matches. If nothing matches, or nothing was ever added, the method
		/// changes nothing and does not throw.
		/// </summary>
		public void remove_Click(_IGRDisplayViewerEvents_ClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					// cnt is the count before removal. The loop breaks right after RemoveAt, so
					// the shortened list is never indexed past its end.
					int cnt = m_aEventSinkHelpers.Count;
					int i = 0;
					for (; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						// Helpers created by the other add_ methods never have this field assigned
						// here; the null check keeps Equals from being called on an empty field.
						if ((helper.m_ClickDelegate != null) && (helper.m_ClickDelegate.Equals(handler))) {

							// Removal is by index i, the position of the match, so a second helper
							// holding an equal delegate further along the list is left in place.
							m_aEventSinkHelpers.RemoveAt(i);
							// The cookie saved at Advise time tells the connection point which
							// sink to drop.
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							// cnt == 1 means this helper was the last one. With two helpers
							// registered, cnt is 2 and the connection stays open; removing the
							// remaining helper later sees cnt as 1 and releases it.
							if (cnt == 1) {
								// Drops this wrapper's reference to the connection point. Nulling
								// both fields afterwards makes the next add_ call run Init again
								// rather than use the released object.
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							// Only one registration is removed per call, even when the same
							// delegate was added several times.
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ClickEvent Definition

		#region Event _IGRDisplayViewerEvents.DblClickEvent Definition

		/// <summary>
		/// Same registration steps as add_Click, but handler goes into the DblClick field of a new
		/// helper, so a double-click handler and a click handler never share a helper or a cookie.
		/// </summary>
		public void add_DblClick(_IGRDisplayViewerEvents_DblClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_DblClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Looks only at DblClick fields, so removing a delegate here never detaches a helper that
		/// was added through add_Click, even if both wrap the same method.
		/// </summary>
		public void remove_DblClick(_IGRDisplayViewerEvents_DblClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_DblClickDelegate != null) && (helper.m_DblClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							// The connection point is released only when no registration of any
							// event type remains, because all events share one list and one
							// connection.
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.DblClickEvent Definition

		#region Event _IGRDisplayViewerEvents.KeyDownEvent Definition

		/// <summary>
		/// Registers a KeyDown handler. The lock is held across Init and Advise, so two threads
		/// adding at the same time cannot both see a null connection point and run Init twice.
		/// </summary>
		public void add_KeyDown(_IGRDisplayViewerEvents_KeyDownEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_KeyDownDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Walks the list from the front, so when the same KeyDown delegate was added twice, the
		/// earlier registration is the one that gets unadvised.
		/// </summary>
		public void remove_KeyDown(_IGRDisplayViewerEvents_KeyDownEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_KeyDownDelegate != null) && (helper.m_KeyDownDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							// Unadvise uses only the cookie; the helper object itself is not
							// passed back to the component.
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.KeyDownEvent Definition

		#region Event _IGRDisplayViewerEvents.KeyPressEvent Definition

		/// <summary>
		/// Registers a KeyPress handler with its own cookie; every add_ call makes one Advise call
		/// on the component, even when other helpers already exist.
		/// </summary>
		public void add_KeyPress(_IGRDisplayViewerEvents_KeyPressEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_KeyPressDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// A null handler matches nothing, because Equals on a stored delegate returns false for
		/// null, so the list is left unchanged.
		/// </summary>
		public void remove_KeyPress(_IGRDisplayViewerEvents_KeyPressEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_KeyPressDelegate != null) && (helper.m_KeyPressDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.KeyPressEvent Definition

		#region Event _IGRDisplayViewerEvents.KeyUpEvent Definition

		/// <summary>
		/// Registers a KeyUp handler. If Advise throws after Init has succeeded, the connection
		/// point found by Init is kept and reused by the next add_ call, and the list stays as it
		/// was.
		/// </summary>
		public void add_KeyUp(_IGRDisplayViewerEvents_KeyUpEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_KeyUpDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Returns quietly when the list is null, which is the state both before any add_ call and
		/// after the last registration has been removed.
		/// </summary>
		public void remove_KeyUp(_IGRDisplayViewerEvents_KeyUpEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_KeyUpDelegate != null) && (helper.m_KeyUpDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.KeyUpEvent Definition

		#region Event _IGRDisplayViewerEvents.MouseDownEvent Definition

		/// <summary>
		/// Registers a MouseDown handler. The cookie is the only link between this helper and the
		/// component, so it is stored before the helper joins the list.
		/// </summary>
		public void add_MouseDown(_IGRDisplayViewerEvents_MouseDownEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_MouseDownDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Example: the list holds Click, MouseDown and MouseUp helpers, so cnt is 3. The match is
		/// found at i = 1, and that helper is removed and unadvised. Since cnt is not 1, the
		/// connection stays open for the other two helpers.
		/// </summary>
		public void remove_MouseDown(_IGRDisplayViewerEvents_MouseDownEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_MouseDownDelegate != null) && (helper.m_MouseDownDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.MouseDownEvent Definition

		#region Event _IGRDisplayViewerEvents.MouseUpEvent Definition

		/// <summary>
		/// Registers a MouseUp handler on the shared connection point, creating the connection
		/// point first if this is the first registration of any event type.
		/// </summary>
		public void add_MouseUp(_IGRDisplayViewerEvents_MouseUpEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_MouseUpDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Matching uses the MouseUp field only; the helpers of other events are passed over by the
		/// null check before Equals is reached.
		/// </summary>
		public void remove_MouseUp(_IGRDisplayViewerEvents_MouseUpEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_MouseUpDelegate != null) && (helper.m_MouseUpDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.MouseUpEvent Definition

		#region Event _IGRDisplayViewerEvents.MouseMoveEvent Definition

		/// <summary>
		/// Registers a MouseMove handler. Every MouseMove subscription costs its own sink and
		/// cookie on the component, in the same way as every other event type here.
		/// </summary>
		public void add_MouseMove(_IGRDisplayViewerEvents_MouseMoveEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_MouseMoveDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes one MouseMove registration. After the last helper of any kind goes,
		/// m_ConnectionPoint is null, and a later remove_ call still returns safely because it
		/// tests the list first.
		/// </summary>
		public void remove_MouseMove(_IGRDisplayViewerEvents_MouseMoveEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_MouseMoveDelegate != null) && (helper.m_MouseMoveDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.MouseMoveEvent Definition

		#region Event _IGRDisplayViewerEvents.ControlClickEvent Definition

		/// <summary>
		/// Registers a ControlClick handler; the lock taken here is the same one held by every
		/// other add_ and remove_ method, so the list is never changed concurrently.
		/// </summary>
		public void add_ControlClick(_IGRDisplayViewerEvents_ControlClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ControlClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Finds the ControlClick helper by delegate equality, not by reference to a particular
		/// helper, so callers only need to keep the delegate they added.
		/// </summary>
		public void remove_ControlClick(_IGRDisplayViewerEvents_ControlClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ControlClickDelegate != null) && (helper.m_ControlClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ControlClickEvent Definition

		#region Event _IGRDisplayViewerEvents.ControlDblClickEvent Definition

		/// <summary>
		/// Registers a ControlDblClick handler; apart from the delegate field that is set, the
		/// steps match every other add_ method, and they must stay in the same order: Init, Advise,
		/// store the cookie, store the delegate, append.
		/// </summary>
		public void add_ControlDblClick(_IGRDisplayViewerEvents_ControlDblClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ControlDblClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes the first ControlDblClick registration equal to handler and leaves any later
		/// duplicates connected.
		/// </summary>
		public void remove_ControlDblClick(_IGRDisplayViewerEvents_ControlDblClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ControlDblClickDelegate != null) && (helper.m_ControlDblClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ControlDblClickEvent Definition

		#region Event _IGRDisplayViewerEvents.SectionClickEvent Definition

		/// <summary>
		/// Registers a SectionClick handler. A handler attached both here and through
		/// add_SectionDblClick needs both remove_ methods to detach fully.
		/// </summary>
		public void add_SectionClick(_IGRDisplayViewerEvents_SectionClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_SectionClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Unadvises one SectionClick sink; the release branch runs only if this was the single
		/// entry left in the shared list.
		/// </summary>
		public void remove_SectionClick(_IGRDisplayViewerEvents_SectionClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_SectionClickDelegate != null) && (helper.m_SectionClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.SectionClickEvent Definition

		#region Event _IGRDisplayViewerEvents.SectionDblClickEvent Definition

		/// <summary>
		/// Registers a SectionDblClick handler with a new helper and cookie, independent of any
		/// SectionClick registration.
		/// </summary>
		public void add_SectionDblClick(_IGRDisplayViewerEvents_SectionDblClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_SectionDblClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Example: after one SectionDblClick add, cnt is 1 and the match is at i = 0, so the
		/// helper is removed, its cookie is unadvised, and the connection point is released and
		/// nulled.
		/// </summary>
		public void remove_SectionDblClick(_IGRDisplayViewerEvents_SectionDblClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_SectionDblClickDelegate != null) && (helper.m_SectionDblClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.SectionDblClickEvent Definition

		#region Event _IGRDisplayViewerEvents.ContentCellClickEvent Definition

		/// <summary>
		/// Registers a ContentCellClick handler. When the connection point already exists, Init is
		/// skipped and the existing list simply grows by one.
		/// </summary>
		public void add_ContentCellClick(_IGRDisplayViewerEvents_ContentCellClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ContentCellClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Detaches one ContentCellClick registration. The count taken before the loop is compared
		/// with 1 after RemoveAt, so the release test reflects the list as it was before this
		/// removal.
		/// </summary>
		public void remove_ContentCellClick(_IGRDisplayViewerEvents_ContentCellClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ContentCellClickDelegate != null) && (helper.m_ContentCellClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ContentCellClickEvent Definition

		#region Event _IGRDisplayViewerEvents.ContentCellDblClick Definition

		/// <summary>
		/// Registers a ContentCellDblClick handler; the finally block guarantees the monitor is
		/// exited on every path, including exceptions thrown by the component.
		/// </summary>
		public void add_ContentCellDblClick(_IGRDisplayViewerEvents_ContentCellDblClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ContentCellDblClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Searches only ContentCellDblClick fields; a handler that is absent leaves both the list
		/// and the connection point untouched.
		/// </summary>
		public void remove_ContentCellDblClick(_IGRDisplayViewerEvents_ContentCellDblClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ContentCellDblClickDelegate != null) && (helper.m_ContentCellDblClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ContentCellDblClick Definition

		#region Event _IGRDisplayViewerEvents.TitleCellClickEvent Definition

		/// <summary>
		/// Registers a TitleCellClick handler under the provider lock, using the cookie Advise
		/// returns to identify this sink later.
		/// </summary>
		public void add_TitleCellClick(_IGRDisplayViewerEvents_TitleCellClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_TitleCellClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes the first matching TitleCellClick helper, then releases the connection only if
		/// no other helper of any kind remains.
		/// </summary>
		public void remove_TitleCellClick(_IGRDisplayViewerEvents_TitleCellClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_TitleCellClickDelegate != null) && (helper.m_TitleCellClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.TitleCellClickEvent Definition

		#region Event _IGRDisplayViewerEvents.TitleCellDblClickEvent Definition

		/// <summary>
		/// Registers a TitleCellDblClick handler; a second add of the same delegate is not rejected
		/// but creates a second sink.
		/// </summary>
		public void add_TitleCellDblClick(_IGRDisplayViewerEvents_TitleCellDblClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_TitleCellDblClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Undoes one add_TitleCellDblClick call, so calling it once for each add is what fully
		/// detaches a handler that was added repeatedly.
		/// </summary>
		public void remove_TitleCellDblClick(_IGRDisplayViewerEvents_TitleCellDblClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_TitleCellDblClickDelegate != null) && (helper.m_TitleCellDblClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.TitleCellDblClickEvent Definition

		#region Event _IGRDisplayViewerEvents.ChartClickSeriesEvent Definition

		/// <summary>
		/// Registers a ChartClickSeries handler through the same lazily created connection point
		/// that all the viewer's events use.
		/// </summary>
		public void add_ChartClickSeries(_IGRDisplayViewerEvents_ChartClickSeriesEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ChartClickSeriesDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Matches ChartClickSeries helpers only. The break after a match also avoids reading the
		/// index that RemoveAt has just shifted.
		/// </summary>
		public void remove_ChartClickSeries(_IGRDisplayViewerEvents_ChartClickSeriesEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ChartClickSeriesDelegate != null) && (helper.m_ChartClickSeriesDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ChartClickSeriesEvent Definition

		#region Event _IGRDisplayViewerEvents.ChartDblClickSeriesEvent Definition

		/// <summary>
		/// Registers a ChartDblClickSeries handler, storing the cookie on the helper so the later
		/// Unadvise can name this exact sink.
		/// </summary>
		public void add_ChartDblClickSeries(_IGRDisplayViewerEvents_ChartDblClickSeriesEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ChartDblClickSeriesDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Example: the list holds two ChartDblClickSeries helpers with equal delegates, so cnt is
		/// 2. The first, at i = 0, is removed and unadvised, the second stays, and the connection
		/// remains open.
		/// </summary>
		public void remove_ChartDblClickSeries(_IGRDisplayViewerEvents_ChartDblClickSeriesEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ChartDblClickSeriesDelegate != null) && (helper.m_ChartDblClickSeriesDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ChartDblClickSeriesEvent Definition

		#region Event _IGRDisplayViewerEvents.ChartClickLegendEvent Definition

		/// <summary>
		/// Registers a ChartClickLegend handler; the list order is the order of registration, which
		/// decides which duplicate a remove_ call detaches.
		/// </summary>
		public void add_ChartClickLegend(_IGRDisplayViewerEvents_ChartClickLegendEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ChartClickLegendDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes one ChartClickLegend registration. Unadvise is called on the connection point
		/// before any release, so the sink is dropped while the reference is still held.
		/// </summary>
		public void remove_ChartClickLegend(_IGRDisplayViewerEvents_ChartClickLegendEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ChartClickLegendDelegate != null) && (helper.m_ChartClickLegendDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ChartClickLegendEvent Definition

		#region Event _IGRDisplayViewerEvents.ChartDblClickLegendEvent Definition

		/// <summary>
		/// Registers a ChartDblClickLegend handler with its own helper, independent of any
		/// ChartClickLegend registration.
		/// </summary>
		public void add_ChartDblClickLegend(_IGRDisplayViewerEvents_ChartDblClickLegendEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ChartDblClickLegendDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Looks up the ChartDblClickLegend delegate; if the list was emptied and nulled by an
		/// earlier removal, the method does nothing.
		/// </summary>
		public void remove_ChartDblClickLegend(_IGRDisplayViewerEvents_ChartDblClickLegendEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ChartDblClickLegendDelegate != null) && (helper.m_ChartDblClickLegendDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ChartDblClickLegendEvent Definition

		#region Event _IGRDisplayViewerEvents.ColumnLayoutChangeEvent Definition

		/// <summary>
		/// Registers a ColumnLayoutChange handler; Init runs first only when no connection is
		/// currently held.
		/// </summary>
		public void add_ColumnLayoutChange(_IGRDisplayViewerEvents_ColumnLayoutChangeEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ColumnLayoutChangeDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Detaches one ColumnLayoutChange registration and releases the connection point when its
		/// helper was the last entry.
		/// </summary>
		public void remove_ColumnLayoutChange(_IGRDisplayViewerEvents_ColumnLayoutChangeEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ColumnLayoutChangeDelegate != null) && (helper.m_ColumnLayoutChangeDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ColumnLayoutChangeEvent Definition

		#region Event _IGRDisplayViewerEvents.SelectionCellChangeEvent Definition

		/// <summary>
		/// Registers a SelectionCellChange handler, adding one helper and one cookie to the shared
		/// list.
		/// </summary>
		public void add_SelectionCellChange(_IGRDisplayViewerEvents_SelectionCellChangeEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_SelectionCellChangeDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes the first SelectionCellChange helper equal to handler. Helpers of all other
		/// events stay advised and keep the connection open.
		/// </summary>
		public void remove_SelectionCellChange(_IGRDisplayViewerEvents_SelectionCellChangeEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_SelectionCellChangeDelegate != null) && (helper.m_SelectionCellChangeDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.SelectionCellChangeEvent Definition

		#region Event _IGRDisplayViewerEvents.StatusChangeEvent Definition

		/// <summary>
		/// Registers a StatusChange handler through the same Init, Advise and append sequence as
		/// every other event.
		/// </summary>
		public void add_StatusChange(_IGRDisplayViewerEvents_StatusChangeEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_StatusChangeDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Undoes one StatusChange registration; after the last helper is released, a new
		/// add_StatusChange call runs Init and finds the connection point again.
		/// </summary>
		public void remove_StatusChange(_IGRDisplayViewerEvents_StatusChangeEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_StatusChangeDelegate != null) && (helper.m_StatusChangeDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.StatusChangeEvent Definition

		#region Event _IGRDisplayViewerEvents.CloseButtonClickEvent Definition

		/// <summary>
		/// Registers a CloseButtonClick handler; until this call or another add_ call runs, no
		/// connection to the component's events exists.
		/// </summary>
		public void add_CloseButtonClick(_IGRDisplayViewerEvents_CloseButtonClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_CloseButtonClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes the first CloseButtonClick helper whose delegate equals handler, leaving later
		/// duplicates registered.
		/// </summary>
		public void remove_CloseButtonClick(_IGRDisplayViewerEvents_CloseButtonClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_CloseButtonClickDelegate != null) && (helper.m_CloseButtonClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.CloseButtonClickEvent Definition

		#region Event _IGRDisplayViewerEvents.CustomButtonClickEvent Definition

		/// <summary>
		/// Registers a CustomButtonClick handler with a new sink and cookie, under the same lock as
		/// all the other registrations.
		/// </summary>
		public void add_CustomButtonClick(_IGRDisplayViewerEvents_CustomButtonClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_CustomButtonClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Detaches one CustomButtonClick registration. The release branch uses the count taken
		/// before removal, so it fires exactly when the list becomes empty.
		/// </summary>
		public void remove_CustomButtonClick(_IGRDisplayViewerEvents_CustomButtonClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_CustomButtonClickDelegate != null) && (helper.m_CustomButtonClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.CustomButtonClickEvent Definition

		#region Event _IGRDisplayViewerEvents.ToolbarCommandClickEvent Definition

		/// <summary>
		/// Registers a ToolbarCommandClick handler; the helper is listed only after Advise has
		/// succeeded.
		/// </summary>
		public void add_ToolbarCommandClick(_IGRDisplayViewerEvents_ToolbarCommandClickEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_ToolbarCommandClickDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes one ToolbarCommandClick registration, unadvising by the cookie stored when it
		/// was added.
		/// </summary>
		public void remove_ToolbarCommandClick(_IGRDisplayViewerEvents_ToolbarCommandClickEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_ToolbarCommandClickDelegate != null) && (helper.m_ToolbarCommandClickDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.ToolbarCommandClickEvent Definition

		#region Event _IGRDisplayViewerEvents.BatchFetchRecordEvent Definition

		/// <summary>
		/// Registers a BatchFetchRecord handler. It shares one connection point and one list with
		/// every other event type, so adding it keeps the connection open for all of them.
		/// </summary>
		public void add_BatchFetchRecord(_IGRDisplayViewerEvents_BatchFetchRecordEventHandler handler) {
			Monitor.Enter(this);
			try {

				if (m_ConnectionPoint == null) {
					Init();
				}

				_IGRDisplayViewerEvents_SinkHelper helper = new _IGRDisplayViewerEvents_SinkHelper();
				Int32 cookie = 0;
				m_ConnectionPoint.Advise(helper, out cookie);
				helper.m_dwCookie = cookie;
				helper.m_BatchFetchRecordDelegate = handler;
				m_aEventSinkHelpers.Add(helper);
			} finally {
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Example: with only a BatchFetchRecord helper left, cnt is 1, so after Unadvise the
		/// connection point is released and both fields are set to null, returning the provider to
		/// its state before the first add_ call.
		/// </summary>
		public void remove_BatchFetchRecord(_IGRDisplayViewerEvents_BatchFetchRecordEventHandler handler) {
			Monitor.Enter(this);
			try {
				if (m_aEventSinkHelpers != null) {
					int cnt = m_aEventSinkHelpers.Count;
					for (int i = 0; i < cnt; i++) {
						_IGRDisplayViewerEvents_SinkHelper helper = (_IGRDisplayViewerEvents_SinkHelper)m_aEventSinkHelpers[i];
						if ((helper.m_BatchFetchRecordDelegate != null) && (helper.m_BatchFetchRecordDelegate.Equals(handler))) {

							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(helper.m_dwCookie);
							if (cnt == 1) {
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			} finally {
				Monitor.Exit(this);
			}
		}

		#endregion Event _IGRDisplayViewerEvents.BatchFetchRecordEvent Definition

		/// <summary>
		/// The cast runs at construction, so an object that does not support
		/// IConnectionPointContainer fails here with an InvalidCastException rather than at the
		/// first add_ call. No connection is made until an add_ method runs Init.
		/// </summary>
		public _IGRDisplayViewerEvents_EventProvider(object container) => m_ConnectionPointContainer = (IConnectionPointContainer)container;

		#region IDisposable Members

		/// <summary>
		/// Releases every sink and then calls GC.SuppressFinalize, so the runtime does not
		/// finalize this instance a second time after an explicit Dispose.
		/// </summary>
		public void Dispose() {
			ReleaseAllSinks();
			GC.SuppressFinalize(this);
		}

		#endregion IDisposable Members
	}

	#endregion Event Interface Wrapper
}
