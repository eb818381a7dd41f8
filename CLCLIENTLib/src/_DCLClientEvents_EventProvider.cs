/*
 * Manages event subscriptions on a COM object's `_DCLClientEvents` connection point. The
 * constructor only casts the object. `Init` must run before any sink can be tracked, because it
 * looks up the connection point and creates the sink list. `Release` unadvises every stored sink
 * by its cookie, then frees the connection point. `Release` is reached from `Dispose` or from the
 * finalizer.
 */
namespace CLCLIENTLib {
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    internal sealed partial class _DCLClientEvents_EventProvider : 
            _DCLClientEvents_Event, System.IDisposable
    {
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        private System.Collections.ArrayList m_aEventSinkHelpers;

        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            System.Guid eventsIid = typeof(CLCLIENTLib._DCLClientEvents).GUID;
            // Asks the component for the connection point of the event interface named by
            // eventsIid.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref eventsIid, out this.m_ConnectionPoint);
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        public _DCLClientEvents_EventProvider(object objIn)
        {
            // The cast throws `InvalidCastException` when `objIn` does not implement
            // `IConnectionPointContainer`.
            m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(objIn));
        }

        ~_DCLClientEvents_EventProvider()
        {
            this.Release();
        }

        /// <summary>
        /// Unadvises each sink kept in m_aEventSinkHelpers, then releases the connection point.
        /// Before Init has run there is nothing to release.
        /// </summary>
        private void Release()
        {
            if (this.m_ConnectionPoint == null)
            {
                return;
            }
            foreach (_DCLClientEvents_SinkHelper sinkHelper in this.m_aEventSinkHelpers)
            {
                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
            }
            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
            // Clearing the field makes any later `Release` call return at the null check instead
            // of unadvising again.
            this.m_ConnectionPoint = null;
        }

        public void Dispose()
        {
            this.Release();
            // `Release` has already run, so the finalizer is skipped to avoid a second pass.
            System.GC.SuppressFinalize(this);
        }
    }
}
