/*
 * Defines a one-method logging contract that takes a plain text message.
 */
using Navigator.Authentication.Oauth2.Logging;

namespace Navigator.Authentication.Oauth2
{
    public interface ILogger
    {
        void Log(string message);
    }
}
