/*
 * Holds the JSON reply to an envelope post. Every field except IsSuccessfull is read from the
 * response body, and SignableApi sets IsSuccessfull afterwards from Http.
 */
using Newtonsoft.Json;
using System;

namespace Signable.Api.Models
{
    public class SignableGenericResponse
    {
        [JsonProperty("http")]
        public int Http { get; set; }
        [JsonProperty("message")]
        public string Message { get; set; }
        [JsonProperty("href")]
        public string Href { get; set; }
        [JsonProperty("envelope_title")]
        public string Envelope_title { get; set; }
        [JsonProperty("envelope_fingerprint")]
        public string EnvelopeFingerprint { get; set; }

        [JsonProperty("envelope_queued")]
        public DateTime EnvelopeQueued { get; set; }

        public bool IsSuccessfull { get; set; }
    }
}
