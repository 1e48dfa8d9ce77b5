/*
 * Contract for writing one log message with an optional level.
 */
namespace Navigator.Core.Common.Logging
{
    public interface IApplicationLogger
    {
        void LogEntry(string message, ApplicationLogLevel logLevel = ApplicationLogLevel.Information);
    }
}
