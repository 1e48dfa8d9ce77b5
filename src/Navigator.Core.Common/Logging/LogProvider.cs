/*
 * Lists the logging back ends the application can name.
 */
namespace Navigator.Core.Common.Logging
{
    public enum LogProvider
    {
        DevExpressLogify,
        Nlog,
        Console,
    }
}
