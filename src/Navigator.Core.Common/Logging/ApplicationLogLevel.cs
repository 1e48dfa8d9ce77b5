/*
 * Defines six log levels with fixed numbers from 0 through 5.
 */
namespace Navigator.Core.Common.Logging
{
    public enum ApplicationLogLevel
    {
        Trace = 0,
        Debug = 1,
        Information = 2,
        Warning = 3,
        Error = 4,
        Critical = 5,
    }
}
