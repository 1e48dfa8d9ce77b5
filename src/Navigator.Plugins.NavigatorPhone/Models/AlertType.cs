namespace Navigator.Plugins.NavigatorPhone.Models
{
    /// <summary>
    /// The call event a pop-up is raised for; its name heads the pop-up ("IncomingCall: ...").
    /// </summary>
    public enum AlertType
    {
        IncomingCall,
        CallConnected
    }
}
