/*
 * Adapts a Microsoft.Extensions.Logging ILogger to IApplicationLogger, passing each entry's
 * message to the wrapped logger as an information message.
 */
using Microsoft.Extensions.Logging;

namespace Navigator.Core.Common.Logging
{
    public class ApplicationLogger : IApplicationLogger
    {
        private readonly ILogger _logger;

        public ApplicationLogger(ILogger logger)
        {
            _logger = logger;
        }

        public void LogEntry(string message, ApplicationLogLevel logLevel = ApplicationLogLevel.Information)
        {
            _logger.LogInformation(message);
        }
    }
}
