/*
 * Holds the application's single current session in a static field. A handshake replaces that
 * session, and the other calls act on whichever session is current.
 */
namespace Navigator.Core.Common.Session_Management
{
    /// <summary>
    /// Manages the navigator session.
    /// </summary>
    public static class NavigatorSessionManager
    {
        /// <summary>
        /// The singleton session instance.
        /// </summary>
        private static NavigatorSession s_session;

        /// <summary>
        /// Gets the state of this session.
        /// </summary>
        public static SessionState GetSessionState() => s_session.State;

        /// <summary>
        /// Before any handshake the session is null, so this call, the state call and Login throw,
        /// while GetCurrentSession returns null.
        /// </summary>
        public static void TerminateSession() => s_session.Terminate();

        public static NavigatorSession GetCurrentSession() => s_session;

        public static void HandShake(IConnectionSettings connectionSettings)
        {
            s_session = new NavigatorSession(connectionSettings);
        }

        public static void LegacyHandShake(IConnectionSettings connectionSettings)
        {
            // This overload overwrites the caller's settings object, setting its Transport to
            // plain HTTP with no transport factory.
            s_session = new NavigatorSession(connectionSettings, true);
        }

        public static void Login(IConnectionSettings loginSettings)
        {
            s_session.Logon(loginSettings);
        }
    }
}
