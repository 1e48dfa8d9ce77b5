/*
 * Writes each logged message as one line to the console output.
 */
using System;

namespace Navigator.Authentication.Oauth2
{
    public class ConsoleLogger : ILogger
    {
        public void Log(string message)
        {
            Console.WriteLine(message);
        }
    }
}
