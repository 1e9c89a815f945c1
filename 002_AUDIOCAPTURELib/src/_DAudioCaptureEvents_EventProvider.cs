using System;
using System.Runtime.InteropServices;

namespace AUDIOCAPTURELib {
    internal sealed partial class _DAudioCaptureEvents_EventProvider
    {
        /// <summary>
        /// Called by Dispose. Under the lock it unadvises every sink helper's cookie, releases the
        /// connection point and drops the list, as the remove path does for the last handler, so
        /// a later add runs Init again.
        /// </summary>
#pragma warning disable 0465
        public void Finalize() {
#pragma warning restore 0465
            lock (this) {
                if ((this.m_ConnectionPoint == null)) {
                    return;
                }
                foreach (_DAudioCaptureEvents_SinkHelper sinkHelper in this.m_aEventSinkHelpers) {
                    this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                }
                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                this.m_ConnectionPoint = null;
                this.m_aEventSinkHelpers = null;
            }
        }
    }
}
