namespace CLCLIENTLib
{
    /// <summary>
    /// The control's source interface, whose connection point _DCLClientEvents_EventProvider.Init
    /// looks up by this IID. The form handles no event of the control, so none is declared.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("3643A46C-4AD2-11D3-AD98-00A0C911C5B4")]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface _DCLClientEvents
    {
    }

    /// <summary>
    /// The .NET side of the source interface, served by _DCLClientEvents_EventProvider.
    /// </summary>
    [System.Runtime.InteropServices.ComEventInterface(typeof(CLCLIENTLib._DCLClientEvents), typeof(CLCLIENTLib._DCLClientEvents_EventProvider))]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ComVisible(false)]
    public interface _DCLClientEvents_Event
    {
    }
}
