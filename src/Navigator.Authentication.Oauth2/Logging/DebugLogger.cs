/*
 * Implements the logger by discarding every message, so nothing is output.
 */
namespace Navigator.Authentication.Oauth2.Logging
{
    public class DebugLogger : ILogger
    {
        public void Log(string message)
        {
        }
    }
}
