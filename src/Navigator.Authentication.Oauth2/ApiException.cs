using System;
using System.Net;

namespace Navigator.Authentication.Oauth2
{
    /// <summary>
    /// Thrown when the token endpoint answers with a non-success status. It carries that status and
    /// the raw body so callers can read the server's reason.
    /// </summary>
    public class ApiException : Exception
    {
        /// <summary>
        /// The HTTP status code of the response.
        /// </summary>
        public HttpStatusCode StatusCode { get; private set; }

        /// <summary>
        /// The raw content of the response.
        /// </summary>
        public string Content { get; private set; }

        /// <summary>
        /// Construct the exception.
        /// </summary>
        /// <Param name="statusCode">The HTTP status code.</Param>
        /// <Param name="content">The raw API response content.</Param>
        public ApiException(HttpStatusCode statusCode, string content)
        {
            StatusCode = statusCode;
            Content = content;
        }
    }
}
