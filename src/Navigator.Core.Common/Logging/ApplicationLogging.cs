/*
 * Keeps one shared NLog-backed logger factory for the application. CreateLoggerFactory, or an
 * assignment to LoggerFactory, must come before either CreateLogger call, or that call hits a null
 * factory.
 */
using Microsoft.Extensions.Logging;
using NLog.Extensions.Logging;

namespace Navigator.Core.Common.Logging
{
    public static class ApplicationLogging
    {
        public static void CreateLoggerFactory()
        {
            var loggerFactory = new LoggerFactory();
            loggerFactory.AddProvider(new NLogLoggerProvider());
            // A second call replaces the previous factory without disposing it.
            LoggerFactory = loggerFactory;
        }

        public static ILoggerFactory LoggerFactory { get; set; }

        public static ILogger CreateLogger<T>()
        {
            return LoggerFactory.CreateLogger<T>();
        }

        public static ILogger CreateLogger(string categoryName)
        {
            return LoggerFactory.CreateLogger(categoryName);
        }
    }
}
