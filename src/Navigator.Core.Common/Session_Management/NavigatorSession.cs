using System;

namespace Navigator.Core.Common.Session_Management
{
    public class NavigatorSession
    {
        /// <summary>
        /// Starts after handshake; SessionId stays null and LoggedOnAt stays default until Logon.
        /// </summary>
        public NavigatorSession(IConnectionSettings connectionSettings)
        {
            State = SessionState.HandShakeComplete;
            Settings = connectionSettings;
        }

        /// <summary>
        /// usesTransportFactory is ignored. This overwrites the caller's Transport with plain HTTP
        /// and no factory, which changes the object passed in.
        /// </summary>
        public NavigatorSession(IConnectionSettings connectionSettings, bool usesTransportFactory)
        {
            State = SessionState.HandShakeComplete;
            connectionSettings.Transport = new TransportSettings
            {
                UsesTransportFactory = false,
                Type = TransportType.Http
            };

            Settings = connectionSettings;
        }

        /// <summary>
        /// Gets the date time at which a session logon event occured
        /// </summary>
        public DateTime LoggedOnAt { get; private set; }

        /// <summary>
        /// loginSettings is not stored; Settings keeps the handshake settings. Each call makes a
        /// new SessionId.
        /// </summary>
        public void Logon(IConnectionSettings loginSettings)
        {
            SessionId = Guid.NewGuid().ToString();
            State = SessionState.LoggedOn;
            // Local time, not UTC.
            LoggedOnAt = DateTime.Now;
        }

        /// <summary>
        /// Gets the settings used to establish a session.
        /// </summary>
        public IConnectionSettings Settings { get; private set; }

        /// <summary>
        /// Gets or sets the session state.
        /// </summary>
        public SessionState State { get; set; }

        /// <summary>
        /// Gets the session identifier.
        /// </summary>
        public string SessionId { get; private set; }

        /// <summary>
        /// Only the state changes; SessionId and Settings remain.
        /// </summary>
        public void Terminate()
        {
            State = SessionState.Disconnected;
        }
    }
}
