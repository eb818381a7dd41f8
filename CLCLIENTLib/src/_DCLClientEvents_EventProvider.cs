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
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tempConnectionPoint = null;
            System.Guid tempGUID = new System.Guid(new byte[] {
                        108,
                        164,
                        67,
                        54,
                        210,
                        74,
                        211,
                        17,
                        173,
                        152,
                        0,
                        160,
                        201,
                        17,
                        197,
                        180});
            // Asks the component for the connection point of the event interface named by
            // tempGUID.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGUID, out tempConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tempConnectionPoint));
            // Sinks attached through this provider are tracked here so they can be released later.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        public _DCLClientEvents_EventProvider(object objIn)
        {
            // Throws InvalidCastException if objIn does not implement IConnectionPointContainer.
            // The connection point lookup waits until Init runs.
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
            this.m_ConnectionPoint = null;
        }

        public void Dispose()
        {
            this.Release();
            // The cleanup has already run, so the finalizer must not repeat it.
            System.GC.SuppressFinalize(this);
        }
    }
}
