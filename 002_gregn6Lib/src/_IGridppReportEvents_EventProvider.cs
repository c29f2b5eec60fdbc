/*
 * Forwards events from a COM object to .NET handlers by giving each subscribed delegate its own
 * sink helper and advising that sink on the object's connection point. The constructor stores the
 * connection point container. The first add of any event looks up the connection point and creates
 * the sink list, and later adds reuse them. Each remove searches the shared list for the first
 * sink whose field for that event equals the given delegate and unadvises it by its cookie. When
 * that sink was the last one of any event, the remove releases the connection point and clears
 * both fields, so the next add starts over. All adds and removes lock on this instance, so they
 * run one at a time.
 */
using System;
using System.Runtime;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Collections;
using System.Threading;
namespace gregn6Lib
{
	internal sealed partial class _IGridppReportEvents_EventProvider : _IGridppReportEvents_Event, IDisposable
	{
		/// <summary>
		/// Set once by the constructor and read only by Init. It stays held for the provider's
		/// life, unlike the connection point, which is released and looked up again as sinks come
		/// and go.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Holds one sink helper per successful add across all event kinds, each with a cookie and
		/// one delegate field set. It is null before the first add and again after the last sink is
		/// removed, and it is set and cleared together with the connection point.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Looked up by Init and released by a remove when the last sink goes. A null value is what
		/// tells an add to call Init.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;
		/// <summary>
		/// Called under the lock, and only when the connection point is null. Asks the container
		/// for the connection point with the interface ID built below, then replaces the sink list
		/// with a new empty one. It must run before Advise or Add, because both dereference these
		/// fields.
		/// </summary>
		private void Init()
		{
			IConnectionPoint point = null;
			// Interface ID passed to FindConnectionPoint, built from 16 raw bytes. The
			// Guid(byte[]) constructor accepts exactly 16 bytes and throws for any other length.
			Guid riid = new Guid(new byte[] { 245, 128, 15, 51, 104, 69, 112, 79, 191, 203, 104, 61, 59, 144, 254, 187 });
			// If the container has no connection point for this ID, interop turns the failing
			// HRESULT into an exception. m_ConnectionPoint then stays null, so the next add tries
			// the lookup again.
			m_ConnectionPointContainer.FindConnectionPoint(ref riid, out point);
			m_ConnectionPoint = point;
			// Created only after the lookup succeeds, so a failed lookup leaves both fields as
			// they were.
			m_aEventSinkHelpers = new ArrayList();
		}
		/// <summary>
		/// Adds an Initialize handler by advising a fresh sink. Every add, even of a delegate
		/// already added, gets its own connection and cookie.
		/// </summary>
		public void add_Initialize(_IGridppReportEvents_InitializeEventHandler value)
		{
			// Locks on this instance. Every add and remove of every event takes the same lock, so
			// the list and the connection point change under one caller at a time. The finally
			// block releases the lock even when Init, Advise or Add throws.
			Monitor.Enter(this);
			try
			{
				// True on the very first add, and on the first add after the last sink was
				// removed, because remove then nulls the connection point.
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				// A new sink for each delegate. Only its Initialize field is set, so the remove
				// methods of other events never match it.
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				// The COM object returns a cookie for this connection. If Advise throws, the sink
				// is never stored, and the method leaves through finally with the list unchanged.
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				// The cookie is kept on the sink because Unadvise needs it later. It is the only
				// link between a sink in the list and its live connection.
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_InitializeDelegate = value;
				// Appended at the end, so the list keeps subscription order across all events, and
				// remove finds the oldest matching sink first.
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one Initialize handler. A delegate that is not found, or a call made before any
		/// add, changes nothing and raises no error.
		/// </summary>
		public void remove_Initialize(_IGridppReportEvents_InitializeEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				// The list is null before the first add and after the last sink was removed; in
				// both cases there is nothing to unsubscribe.
				if (m_aEventSinkHelpers != null)
				{
					// Counts sinks of all events, not only Initialize ones, and is read before the
					// loop. The release below depends on this total, not on how many Initialize
					// handlers exist.
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							// Walks from index 0 up to count - 1. The add methods store only sink
							// helpers in this list, so the cast holds.
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							// Sinks added for other events have a null Initialize field and are
							// skipped. Delegate.Equals compares delegate type, target and method,
							// and for multicast delegates the invocation list, so an equal but
							// distinct delegate instance still matches.
							if (sinkHelper.m_InitializeDelegate != null && sinkHelper.m_InitializeDelegate.Equals(value))
							{
								// Removes the sink from the list before unadvising it. If Unadvise
								// throws, the sink is already out of the list, and the exception
								// leaves the method after the lock is released.
								m_aEventSinkHelpers.RemoveAt(index);
								// Cuts the COM connection that the matching add made, using the
								// cookie stored there.
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								// Stops after the first match, so a delegate added twice needs two
								// removes. Example: with sinks [A cookie 1, B cookie 2], removing
								// B matches at index 1, unadvises cookie 2 and stops here because
								// count is 2. A later remove of A sees count 1 and falls through
								// to the release.
								if (count > 1)
								{
									break;
								}
								// Reached only when the matched sink was the last one in the list.
								// Releasing the runtime callable wrapper means this provider no
								// longer keeps the connection point object alive.
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								// Both fields return to null together, so the next add calls Init
								// and starts a new list.
								m_aEventSinkHelpers = null;
								break;
							}
							// No match at this index. When index reaches count, the loop ends
							// without removing anything.
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Subscribes a FetchRecord handler by the same path as add_Initialize: lock, Init if
		/// needed, advise a new sink, store its cookie and delegate, then append it.
		/// </summary>
		public void add_FetchRecord(_IGridppReportEvents_FetchRecordEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				// The delegate is stored only after Advise has returned, so the sink is connected
				// before this field is filled in.
				sinkHelper.m_FetchRecordDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes the oldest sink whose FetchRecord field equals the delegate. Passing null
		/// never matches, because Equals on a non-null delegate returns false for null.
		/// </summary>
		public void remove_FetchRecord(_IGridppReportEvents_FetchRecordEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_FetchRecordDelegate != null && sinkHelper.m_FetchRecordDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								// Example: if one FetchRecord sink is the only sink of any event,
								// count is 1, so removing it releases the connection point here.
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a BeforePostRecord handler. The lock is taken before the null test on
		/// m_ConnectionPoint, so two threads cannot both run Init and overwrite each other's list.
		/// </summary>
		public void add_BeforePostRecord(_IGridppReportEvents_BeforePostRecordEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_BeforePostRecordDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Same search and teardown as remove_Initialize, comparing only the BeforePostRecord field
		/// of each sink.
		/// </summary>
		public void remove_BeforePostRecord(_IGridppReportEvents_BeforePostRecordEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_BeforePostRecordDelegate != null && sinkHelper.m_BeforePostRecordDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								// count above 1 means at least one other sink, of any event, is
								// still registered, so the shared connection point must stay open
								// for it.
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a BeforeSort handler. After a full teardown this runs Init again, which asks
		/// the container kept since construction for the connection point anew.
		/// </summary>
		public void add_BeforeSort(_IGridppReportEvents_BeforeSortEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_BeforeSortDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes the oldest BeforeSort sink equal to the delegate. Sinks for other events are
		/// stepped over by the null check on this field.
		/// </summary>
		public void remove_BeforeSort(_IGridppReportEvents_BeforeSortEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_BeforeSortDelegate != null && sinkHelper.m_BeforeSortDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a RuntimeError handler. If Init throws here, no sink is created, and the lock
		/// is still released by the finally block.
		/// </summary>
		public void add_RuntimeError(_IGridppReportEvents_RuntimeErrorEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_RuntimeErrorDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one RuntimeError sink. If several equal RuntimeError delegates were added, only
		/// the earliest is unadvised by this call.
		/// </summary>
		public void remove_RuntimeError(_IGridppReportEvents_RuntimeErrorEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_RuntimeErrorDelegate != null && sinkHelper.m_RuntimeErrorDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a ProcessBegin handler. The sink helper is created only after the connection
		/// point is known to exist.
		/// </summary>
		public void add_ProcessBegin(_IGridppReportEvents_ProcessBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ProcessBeginDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one ProcessBegin sink. On an empty or null list the method only takes and
		/// releases the lock.
		/// </summary>
		public void remove_ProcessBegin(_IGridppReportEvents_ProcessBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_ProcessBeginDelegate != null && sinkHelper.m_ProcessBeginDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a ProcessEnd handler on its own connection. The cookie from this Advise is the
		/// one a later remove passes to Unadvise.
		/// </summary>
		public void add_ProcessEnd(_IGridppReportEvents_ProcessEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ProcessEndDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one ProcessEnd sink. The list shrinks by exactly one on a match and stays
		/// unchanged otherwise.
		/// </summary>
		public void remove_ProcessEnd(_IGridppReportEvents_ProcessEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							// Checking for null before Equals avoids calling Equals on the empty
							// field of sinks that belong to other events.
							if (sinkHelper.m_ProcessEndDelegate != null && sinkHelper.m_ProcessEndDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a GroupBegin handler. Sinks are never merged, so each add grows the list by
		/// one.
		/// </summary>
		public void add_GroupBegin(_IGridppReportEvents_GroupBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_GroupBeginDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one GroupBegin sink. RemoveAt shifts later sinks down, which is harmless here
		/// because the loop stops right after it.
		/// </summary>
		public void remove_GroupBegin(_IGridppReportEvents_GroupBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_GroupBeginDelegate != null && sinkHelper.m_GroupBeginDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a GroupEnd handler. The sink is added to the list only after every earlier
		/// step has succeeded.
		/// </summary>
		public void add_GroupEnd(_IGridppReportEvents_GroupEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_GroupEndDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one GroupEnd sink. Because count was taken before RemoveAt, the release test
		/// still sees the size the list had before the removal.
		/// </summary>
		public void remove_GroupEnd(_IGridppReportEvents_GroupEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_GroupEndDelegate != null && sinkHelper.m_GroupEndDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a ProcessRecord handler through the shared connection point, creating it first
		/// when no sink is registered.
		/// </summary>
		public void add_ProcessRecord(_IGridppReportEvents_ProcessRecordEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ProcessRecordDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one ProcessRecord sink. Example: with sinks [GroupBegin, ProcessRecord,
		/// ProcessRecord], count is 3, index 1 matches, and the connection stays open for the other
		/// two.
		/// </summary>
		public void remove_ProcessRecord(_IGridppReportEvents_ProcessRecordEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_ProcessRecordDelegate != null && sinkHelper.m_ProcessRecordDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a GeneratePagesBegin handler, with a fresh sink and its own cookie.
		/// </summary>
		public void add_GeneratePagesBegin(_IGridppReportEvents_GeneratePagesBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_GeneratePagesBeginDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one GeneratePagesBegin sink. A delegate never added for this event leaves every
		/// sink in place.
		/// </summary>
		public void remove_GeneratePagesBegin(_IGridppReportEvents_GeneratePagesBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_GeneratePagesBeginDelegate != null && sinkHelper.m_GeneratePagesBeginDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a GeneratePagesEnd handler. Init is skipped whenever a connection point is
		/// already held, so later adds only advise.
		/// </summary>
		public void add_GeneratePagesEnd(_IGridppReportEvents_GeneratePagesEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_GeneratePagesEndDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one GeneratePagesEnd sink, searching the shared list in the order sinks were
		/// added.
		/// </summary>
		public void remove_GeneratePagesEnd(_IGridppReportEvents_GeneratePagesEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_GeneratePagesEndDelegate != null && sinkHelper.m_GeneratePagesEndDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a PageProcessRecord handler. The shared lock makes this add wait for any add
		/// or remove running on another thread.
		/// </summary>
		public void add_PageProcessRecord(_IGridppReportEvents_PageProcessRecordEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PageProcessRecordDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one PageProcessRecord sink. It unadvises only that sink, so handlers for other
		/// events keep receiving calls.
		/// </summary>
		public void remove_PageProcessRecord(_IGridppReportEvents_PageProcessRecordEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_PageProcessRecordDelegate != null && sinkHelper.m_PageProcessRecordDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a PageStart handler, storing its cookie on the sink before the sink joins the
		/// list.
		/// </summary>
		public void add_PageStart(_IGridppReportEvents_PageStartEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PageStartDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one PageStart sink. Unadvise is called only for a sink found in the list, so it
		/// always gets a cookie from an earlier Advise.
		/// </summary>
		public void remove_PageStart(_IGridppReportEvents_PageStartEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_PageStartDelegate != null && sinkHelper.m_PageStartDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a PageEnd handler. The same delegate may be registered for several events,
		/// each with its own sink.
		/// </summary>
		public void add_PageEnd(_IGridppReportEvents_PageEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PageEndDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one PageEnd sink. Only the PageEnd field is compared, so a delegate registered
		/// for other events stays subscribed there.
		/// </summary>
		public void remove_PageEnd(_IGridppReportEvents_PageEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_PageEndDelegate != null && sinkHelper.m_PageEndDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a SectionFormat handler by advising a new sink on the shared connection point.
		/// </summary>
		public void add_SectionFormat(_IGridppReportEvents_SectionFormatEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_SectionFormatDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one SectionFormat sink, releasing the connection point only if no sink of any
		/// event remains afterward.
		/// </summary>
		public void remove_SectionFormat(_IGridppReportEvents_SectionFormatEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_SectionFormatDelegate != null && sinkHelper.m_SectionFormatDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a FieldGetDisplayText handler. Each add is independent, so the number of adds
		/// decides how many sinks exist.
		/// </summary>
		public void add_FieldGetDisplayText(_IGridppReportEvents_FieldGetDisplayTextEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_FieldGetDisplayTextDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one FieldGetDisplayText sink. Delegate equality, not reference identity, decides
		/// the match.
		/// </summary>
		public void remove_FieldGetDisplayText(_IGridppReportEvents_FieldGetDisplayTextEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_FieldGetDisplayTextDelegate != null && sinkHelper.m_FieldGetDisplayTextDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a TextBoxGetDisplayText handler. The lock guards both the lazy Init and the
		/// append to the list.
		/// </summary>
		public void add_TextBoxGetDisplayText(_IGridppReportEvents_TextBoxGetDisplayTextEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_TextBoxGetDisplayTextDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one TextBoxGetDisplayText sink. When nothing matches, the loop ends once index
		/// reaches the count read before it started.
		/// </summary>
		public void remove_TextBoxGetDisplayText(_IGridppReportEvents_TextBoxGetDisplayTextEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_TextBoxGetDisplayTextDelegate != null && sinkHelper.m_TextBoxGetDisplayTextDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a ControlCustomDraw handler, with its own sink and cookie alongside those of
		/// other events.
		/// </summary>
		public void add_ControlCustomDraw(_IGridppReportEvents_ControlCustomDrawEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ControlCustomDrawDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one ControlCustomDraw sink, or does nothing when the list is null or has no
		/// equal delegate.
		/// </summary>
		public void remove_ControlCustomDraw(_IGridppReportEvents_ControlCustomDrawEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_ControlCustomDrawDelegate != null && sinkHelper.m_ControlCustomDrawDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a ChartRequestData handler. Init runs first if the connection point was
		/// released by an earlier final remove.
		/// </summary>
		public void add_ChartRequestData(_IGridppReportEvents_ChartRequestDataEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ChartRequestDataDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one ChartRequestData sink. After the final sink of any event goes, both shared
		/// fields are null until the next add.
		/// </summary>
		public void remove_ChartRequestData(_IGridppReportEvents_ChartRequestDataEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_ChartRequestDataDelegate != null && sinkHelper.m_ChartRequestDataDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a PrintBegin handler. A failing Advise leaves no sink and no cookie behind.
		/// </summary>
		public void add_PrintBegin(_IGridppReportEvents_PrintBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PrintBeginDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one PrintBegin sink, unadvising it with the cookie recorded when it was added.
		/// </summary>
		public void remove_PrintBegin(_IGridppReportEvents_PrintBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_PrintBeginDelegate != null && sinkHelper.m_PrintBeginDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a PrintEnd handler on the connection point shared by all event kinds.
		/// </summary>
		public void add_PrintEnd(_IGridppReportEvents_PrintEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PrintEndDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one PrintEnd sink. The first equal delegate in subscription order is the one
		/// removed.
		/// </summary>
		public void remove_PrintEnd(_IGridppReportEvents_PrintEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_PrintEndDelegate != null && sinkHelper.m_PrintEndDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a PrintPage handler. The sink list and the connection point are created
		/// together by Init when absent.
		/// </summary>
		public void add_PrintPage(_IGridppReportEvents_PrintPageEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PrintPageDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one PrintPage sink, following the same release rule: only removing the last sink
		/// overall drops the connection point.
		/// </summary>
		public void remove_PrintPage(_IGridppReportEvents_PrintPageEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_PrintPageDelegate != null && sinkHelper.m_PrintPageDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a PrintAborted handler with a fresh sink whose other delegate fields stay
		/// null.
		/// </summary>
		public void add_PrintAborted(_IGridppReportEvents_PrintAbortedEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PrintAbortedDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one PrintAborted sink. Those null fields on other sinks are why the null check
		/// comes before Equals.
		/// </summary>
		public void remove_PrintAborted(_IGridppReportEvents_PrintAbortedEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_PrintAbortedDelegate != null && sinkHelper.m_PrintAbortedDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers an ExportBegin handler. The cookie from Advise is stored before the sink
		/// becomes reachable through the list.
		/// </summary>
		public void add_ExportBegin(_IGridppReportEvents_ExportBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ExportBeginDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one ExportBegin sink. The list is changed only under the lock, so the count read
		/// here cannot change during the loop.
		/// </summary>
		public void remove_ExportBegin(_IGridppReportEvents_ExportBeginEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_ExportBeginDelegate != null && sinkHelper.m_ExportBeginDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers an ExportEnd handler, creating the connection point and list first when none
		/// are held.
		/// </summary>
		public void add_ExportEnd(_IGridppReportEvents_ExportEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ExportEndDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one ExportEnd sink. A second call with the same delegate removes the next equal
		/// sink, if one exists.
		/// </summary>
		public void remove_ExportEnd(_IGridppReportEvents_ExportEndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_ExportEndDelegate != null && sinkHelper.m_ExportEndDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a ShowPreviewWnd handler on its own COM connection.
		/// </summary>
		public void add_ShowPreviewWnd(_IGridppReportEvents_ShowPreviewWndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ShowPreviewWndDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one ShowPreviewWnd sink. Unmatched calls leave the list, the cookies and the
		/// connection point untouched.
		/// </summary>
		public void remove_ShowPreviewWnd(_IGridppReportEvents_ShowPreviewWndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_ShowPreviewWndDelegate != null && sinkHelper.m_ShowPreviewWndDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a ShowDesignerWnd handler, appending its sink after all existing sinks.
		/// </summary>
		public void add_ShowDesignerWnd(_IGridppReportEvents_ShowDesignerWndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ShowDesignerWndDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one ShowDesignerWnd sink, dropping the connection point only when this sink was
		/// the last registered.
		/// </summary>
		public void remove_ShowDesignerWnd(_IGridppReportEvents_ShowDesignerWndEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_ShowDesignerWndDelegate != null && sinkHelper.m_ShowDesignerWndDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Registers a HyperlinkClick handler. Like every add here, it assumes the container given
		/// to the constructor supplies the connection point.
		/// </summary>
		public void add_HyperlinkClick(_IGridppReportEvents_HyperlinkClickEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_IGridppReportEvents_SinkHelper sinkHelper = new _IGridppReportEvents_SinkHelper();
				int pdwCookie = 0;
				m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_HyperlinkClickDelegate = value;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one HyperlinkClick sink by the same search, unadvise and release steps as the
		/// other removes.
		/// </summary>
		public void remove_HyperlinkClick(_IGridppReportEvents_HyperlinkClickEventHandler value)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						while (true)
						{
							_IGridppReportEvents_SinkHelper sinkHelper = (_IGridppReportEvents_SinkHelper)m_aEventSinkHelpers[index];
							if (sinkHelper.m_HyperlinkClickDelegate != null && sinkHelper.m_HyperlinkClickDelegate.Equals(value))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
								if (count > 1)
								{
									break;
								}
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								break;
							}
							index++;
							if (index >= count)
							{
								break;
							}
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
		/// Stores the container only; no connection point is looked up and no COM call is made
		/// until the first add. The cast throws InvalidCastException when the object does not
		/// implement IConnectionPointContainer.
		/// </summary>
		public _IGridppReportEvents_EventProvider(object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)container;
		}
		public void Dispose()
		{
			// Releases every sink, then GC.SuppressFinalize so the runtime does not run this
			// object's finalizer again later.
			ReleaseAllSinks();
			GC.SuppressFinalize(this);
		}
	}
}
