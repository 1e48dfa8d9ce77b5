// Stand-in for a phone system's provider DLL (the telephone system's driver that
// Navigator.Plugins.NavigatorPhone loads by name through PhoneServiceFactory): no telephone line,
// it rings when asked to. A test calls Ring(number); a try writes the caller's number into
// <temp>/phoneprovider-ring.txt, which the connected stand-in picks up within half a second.
using System;
using System.IO;
using System.Threading;
using Navigator.Core.Common.Logging;
using Navigator.NavigatorPhone.Core;
using Navigator.Plugins.NavigatorPhone;

namespace PhoneProvider
{
    public class StandInPhoneProvider : IPhoneServiceProvider
    {
        public static readonly string RingFile = Path.Combine(Path.GetTempPath(), "phoneprovider-ring.txt");

        private readonly IApplicationLogger _logger;
        private Timer _timer;

        public StandInPhoneProvider(string tapiLine, IApplicationLogger logger)
        {
            TapiLine = tapiLine;
            _logger = logger;
        }

        public string TapiLine { get; }

        public bool Connected { get; private set; }

        public event EventHandler<CallEventArgs> IncomingCall;

        public void Connect()
        {
            Connected = true;
            _timer = new Timer(_ => PickUpRingFile(), null, 500, 500);
            _logger.LogEntry("Stand-in phone provider connected to line " + TapiLine);
        }

        public void Disconnect()
        {
            Connected = false;
            _timer?.Dispose();
            _timer = null;
        }

        /// <summary>The line rings with a call from phoneNumber.</summary>
        public void Ring(string phoneNumber)
        {
            if (Connected)
                IncomingCall?.Invoke(this, new CallEventArgs { PhoneNumber = phoneNumber });
        }

        private void PickUpRingFile()
        {
            try
            {
                if (!File.Exists(RingFile))
                    return;
                var number = File.ReadAllText(RingFile).Trim();
                File.Delete(RingFile);
                Ring(number);
            }
            catch (IOException)
            {
            }
        }
    }
}
