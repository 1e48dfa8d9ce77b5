using System;
using Navigator.Plugins.NavigatorPhone;

namespace Navigator.NavigatorPhone.Core
{
    /// <summary>
    /// A phone system's driver as the plug-in loads it by name (PhoneServiceFactory.Create): it
    /// takes the workstation's line and a logger in its constructor, connects to the line and
    /// raises IncomingCall with the caller's number when the line rings.
    /// </summary>
    public interface IPhoneServiceProvider
    {
        event EventHandler<CallEventArgs> IncomingCall;

        void Connect();

        void Disconnect();
    }
}
