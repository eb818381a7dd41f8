/*
 * Event sink whose only state is `m_dwCookie`, the connection cookie that the event provider's
 * `Release` hands to `Unadvise`. It is hidden from type library browsers and exposes no class
 * interface.
 */
namespace CLCLIENTLib {
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Runtime.CompilerServices;
    
    
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class _DCLClientEvents_SinkHelper : _DCLClientEvents
    {
        public int m_dwCookie;

        internal _DCLClientEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
        }
    }
}
