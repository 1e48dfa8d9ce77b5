/*
 * Represents a vehicle valuation failure, optionally carrying the HTTP status code when the cause
 * is an HttpRequestException.
 */
using System;
using System.Net;
using System.Net.Http;

namespace Navigator.Packages.VehicleValuation.Core
{
    public class VehicleValuationException : Exception
    {
        public VehicleValuationException(string message)
            :base(message)
        { }

        public VehicleValuationException(string message, Exception innerException)
            : base(message, innerException)
        { }

        public VehicleValuationException(string message, HttpStatusCode statusCode, HttpRequestException innerException)
            : base(message, innerException)
        {
            StatusCode = statusCode;
        }

        /// <summary>
        /// Only the HTTP constructor sets this; the other two constructors leave it at the enum
        /// default, zero.
        /// </summary>
        public HttpStatusCode StatusCode { get; private set; }
    }
}
