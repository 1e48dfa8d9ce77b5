/*
 * An Exception subtype whose only constructor passes a message to its base.
 */
using System;

namespace Navigator.Core.Common.Exceptions
{
    public class NavigatorLoginException : Exception
    {
        public NavigatorLoginException(string message) : base(message)
        {
        }
    }
}
