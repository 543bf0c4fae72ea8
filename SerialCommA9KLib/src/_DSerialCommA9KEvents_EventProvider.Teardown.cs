/*
 * On finalization, unadvises each held event sink from the connection point by its cookie, drops
 * the sink list, then releases and clears the connection point, all under this object's monitor;
 * any exception is swallowed.
 */
namespace SerialCommA9KLib {
    using System;
    using System.Runtime.InteropServices;
    
    internal sealed partial class _DSerialCommA9KEvents_EventProvider {
        
        ~_DSerialCommA9KEvents_EventProvider() {
            this.Teardown();
        }
        
        /// <summary>
        /// Unadvises every sink still held and releases the connection point.
        /// </summary>
        private void Teardown() {
            // The finally block exits the monitor even when an Unadvise call throws.
            System.Threading.Monitor.Enter(this);
            try {
                if ((null != this.m_aEventSinkHelpers)) {
                    foreach (_DSerialCommA9KEvents_SinkHelper eventSink in this.m_aEventSinkHelpers) {
                        // The sink's cookie identifies which advised sink the connection point
                        // removes.
                        this.m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
                    }
                    this.m_aEventSinkHelpers = null;
                }
                if ((null != this.m_ConnectionPoint)) {
                    // ReleaseComObject accepts only COM objects, so a managed connection point is
                    // simply dropped.
                    if (Marshal.IsComObject(this.m_ConnectionPoint)) {
                        Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    }
                    this.m_ConnectionPoint = null;
                }
            }
            catch (Exception) {
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
