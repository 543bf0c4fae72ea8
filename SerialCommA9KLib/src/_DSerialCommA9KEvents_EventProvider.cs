/*
 * Lets .NET code subscribe to the BackupEnd, RestoreEnd and ControlEnd events of a COM object by
 * attaching sink objects to one of its connection points. The constructor keeps the object's
 * connection point container, and the first add_ call finds the connection point through Init.
 * Each add_ method then advises a new sink that carries one delegate and records the sink along
 * with its cookie. The matching remove_ method finds the first sink whose delegate equals the
 * handler, unadvises it by cookie, and releases the connection point once the last sink is gone. A
 * monitor on the instance guards the shared connection point and sink list in every add_ and
 * remove_ method.
 */
namespace SerialCommA9KLib {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Collections;
    
    
    internal sealed partial class _DSerialCommA9KEvents_EventProvider : _DSerialCommA9KEvents_Event, IDisposable {
        
        /// <summary>
        /// Set in the constructor; Init queries it again whenever the connection point has been
        /// released.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// One sink per subscribed handler, in subscription order; null before the first
        /// subscription and after the last one is removed, which the remove_ methods check for.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Null means not yet found or already released; the add_ methods treat that null as the
        /// cue to call Init.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Asks the container for the connection point of the event interface identified by the
        /// GUID and starts an empty sink list. The add_ methods call it under the lock, and only
        /// while the connection point is null, so a fresh list replaces an old one only after a
        /// release.
        /// </summary>
        private void Init() {
            IConnectionPoint tmp = null;
            Guid tmp2 = new Guid(new byte[] {30, 127, 90, 179, 153, 1, 45, 64, 139, 30, 111, 105, 254, 101, 46, 186});
            m_ConnectionPointContainer.FindConnectionPoint(ref tmp2, out tmp);
            m_ConnectionPoint = tmp;
            m_aEventSinkHelpers = new ArrayList();
        }
        
        /// <summary>
        /// Each handler gets its own sink and its own Advise cookie, so adding the same delegate
        /// twice produces two sinks with separate cookies.
        /// </summary>
        public void add_BackupEnd(_DSerialCommA9KEvents_BackupEndEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DSerialCommA9KEvents_SinkHelper eventSink = new _DSerialCommA9KEvents_SinkHelper();
                int cookie = 0;
                // The cookie returned here is the key Unadvise needs later, so it is stored on the
                // sink before the sink is listed.
                this.m_ConnectionPoint.Advise(eventSink, out cookie);
                eventSink.m_dwCookie = cookie;
                eventSink.m_BackupEndDelegate = handler;
                this.m_aEventSinkHelpers.Add(eventSink);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes at most one subscription: the first sink, in list order, whose BackupEnd
        /// delegate equals the handler by delegate equality (same target and method). An unknown
        /// handler, or a call before any add, changes nothing.
        /// </summary>
        public void remove_BackupEnd(_DSerialCommA9KEvents_BackupEndEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((null != this.m_aEventSinkHelpers)) {
                    // The count is read before any removal; the loop breaks right after RemoveAt,
                    // so the shrinking list never shifts an index still in use.
                    int helperCount = Convert.ToInt32(this.m_aEventSinkHelpers.Count);
                    for (int curHelper = 0; (curHelper < helperCount); curHelper = (curHelper + 1)) {
                        _DSerialCommA9KEvents_SinkHelper eventSink = ((_DSerialCommA9KEvents_SinkHelper)(this.m_aEventSinkHelpers[curHelper]));
                        if ((null != eventSink.m_BackupEndDelegate)) {
                            if ((eventSink.m_BackupEndDelegate.Equals(handler))) {
                                this.m_aEventSinkHelpers.RemoveAt(curHelper);
                                this.m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
                                // A count of 1 means the removed sink was the last one of any
                                // event kind. Example: with one BackupEnd sink and one RestoreEnd
                                // sink, removing BackupEnd sees 2 and keeps the connection;
                                // removing RestoreEnd then sees 1, releases the COM reference and
                                // nulls both fields, so the next add_ call runs Init again.
                                if ((helperCount == 1)) {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Same steps as add_BackupEnd, with the handler stored in the sink's RestoreEnd slot.
        /// </summary>
        public void add_RestoreEnd(_DSerialCommA9KEvents_RestoreEndEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DSerialCommA9KEvents_SinkHelper eventSink = new _DSerialCommA9KEvents_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(eventSink, out cookie);
                eventSink.m_dwCookie = cookie;
                eventSink.m_RestoreEndDelegate = handler;
                this.m_aEventSinkHelpers.Add(eventSink);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Same search as remove_BackupEnd but matches on the RestoreEnd slot, so sinks holding
        /// other event kinds are passed over.
        /// </summary>
        public void remove_RestoreEnd(_DSerialCommA9KEvents_RestoreEndEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((null != this.m_aEventSinkHelpers)) {
                    int helperCount = Convert.ToInt32(this.m_aEventSinkHelpers.Count);
                    for (int curHelper = 0; (curHelper < helperCount); curHelper = (curHelper + 1)) {
                        _DSerialCommA9KEvents_SinkHelper eventSink = ((_DSerialCommA9KEvents_SinkHelper)(this.m_aEventSinkHelpers[curHelper]));
                        if ((null != eventSink.m_RestoreEndDelegate)) {
                            if ((eventSink.m_RestoreEndDelegate.Equals(handler))) {
                                this.m_aEventSinkHelpers.RemoveAt(curHelper);
                                this.m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
                                if ((helperCount == 1)) {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Same steps as add_BackupEnd, with the handler stored in the sink's ControlEnd slot.
        /// </summary>
        public void add_ControlEnd(_DSerialCommA9KEvents_ControlEndEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DSerialCommA9KEvents_SinkHelper eventSink = new _DSerialCommA9KEvents_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(eventSink, out cookie);
                eventSink.m_dwCookie = cookie;
                eventSink.m_ControlEndDelegate = handler;
                this.m_aEventSinkHelpers.Add(eventSink);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Same search as remove_BackupEnd but matches on the ControlEnd slot; the last-sink
        /// release applies in the same way.
        /// </summary>
        public void remove_ControlEnd(_DSerialCommA9KEvents_ControlEndEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((null != this.m_aEventSinkHelpers)) {
                    int helperCount = Convert.ToInt32(this.m_aEventSinkHelpers.Count);
                    for (int curHelper = 0; (curHelper < helperCount); curHelper = (curHelper + 1)) {
                        _DSerialCommA9KEvents_SinkHelper eventSink = ((_DSerialCommA9KEvents_SinkHelper)(this.m_aEventSinkHelpers[curHelper]));
                        if ((null != eventSink.m_ControlEndDelegate)) {
                            if ((eventSink.m_ControlEndDelegate.Equals(handler))) {
                                this.m_aEventSinkHelpers.RemoveAt(curHelper);
                                this.m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
                                if ((helperCount == 1)) {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The explicit interface events forward to the public add_ and remove_ methods, so
        /// subscribing through the interface and calling those methods directly share one lock and
        /// one sink list.
        /// </summary>
        event _DSerialCommA9KEvents_BackupEndEventHandler _DSerialCommA9KEvents_Event.BackupEnd {
            add { this.add_BackupEnd(value); }
            remove { this.remove_BackupEnd(value); }
        }
        
        event _DSerialCommA9KEvents_RestoreEndEventHandler _DSerialCommA9KEvents_Event.RestoreEnd {
            add { this.add_RestoreEnd(value); }
            remove { this.remove_RestoreEnd(value); }
        }
        
        event _DSerialCommA9KEvents_ControlEndEventHandler _DSerialCommA9KEvents_Event.ControlEnd {
            add { this.add_ControlEnd(value); }
            remove { this.remove_ControlEnd(value); }
        }
        
        /// <summary>
        /// The cast asks the object for IConnectionPointContainer and throws InvalidCastException
        /// if the object does not implement it; no connection point is looked up until the first
        /// subscription.
        /// </summary>
        public _DSerialCommA9KEvents_EventProvider(System.Object pContainer) {
            this.m_ConnectionPointContainer = ((IConnectionPointContainer)(pContainer));
        }
        
        /// <summary>
        /// Suppressing finalization after Teardown keeps the garbage collector from queuing this
        /// instance for finalization.
        /// </summary>
        public void Dispose() {
            this.Teardown();
            System.GC.SuppressFinalize(this);
        }
    }
}
