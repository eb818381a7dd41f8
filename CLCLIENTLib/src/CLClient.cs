namespace CLCLIENTLib
{
    /// <summary>
    /// The coclass interface: the control's dispatch interface with its events, made by
    /// CLClientClass.
    /// </summary>
    [System.Runtime.InteropServices.CoClass(typeof(CLCLIENTLib.CLClientClass))]
    public interface CLClient : CLCLIENTLib._DCLClient, CLCLIENTLib._DCLClientEvents_Event
    {
    }
}
