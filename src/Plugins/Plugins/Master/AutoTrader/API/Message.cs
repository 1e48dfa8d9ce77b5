/*
 * Holds message data in three shapes. Message has a full Payload, a sender and created and read
 * dates. MessageRaw has just a sender and a type-and-content Payload2. MessageRawResponse adds the
 * error fields to the MessageRaw shape.
 */
using System;

namespace Plugins.Master.AutoTrader.API
{
    public class Message
    {
        public Payload payload { get; set; }
        public string sender { get; set; }
        public DateTime createdDate { get; set; }
        /// <summary>
        /// readDate is non-nullable, so an unset value shows DateTime.MinValue rather than null.
        /// </summary>
        public DateTime readDate { get; set; }
        public string errorCode { get; set; }
        public string errorMessage { get; set; }
        public string code { get; set; }
        public string message { get; set; }
    }

    public class Payload
    {
        public string type { get; set; }
        public string content { get; set; }
        public string callResult { get; set; }
        public bool hasRecording { get; set; }
        public int callDurationSeconds { get; set; }
    }

    public class MessageRaw
    {
        public string sender { get; set; }
        public Payload2 payload { get; set; }
    }

    /// <summary>
    /// Payload2 keeps only type and content from Payload, without the call result, recording and
    /// duration fields.
    /// </summary>
    public class Payload2
    {
        public string type { get; set; }
        public string content { get; set; }
    }

    public class MessageRawResponse
    {
        public string sender { get; set; }
        public Payload2 payload { get; set; }
        public string errorCode { get; set; }
        public string errorMessage { get; set; }
        public string code { get; set; }
        public string message { get; set; }
    }
}
