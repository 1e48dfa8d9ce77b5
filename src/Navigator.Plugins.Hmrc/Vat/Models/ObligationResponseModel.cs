/*
 * Json.NET shape for an obligations response: a list of periods with start, end, due and received
 * dates kept as strings, plus a status and the period key.
 */
using Newtonsoft.Json;
using System.Collections.Generic;

namespace Navigator.Plugins.Hmrc.Vat.Models
{
    public class ObligationResponseModel
    {
        [JsonProperty("obligations")]
        public List<Obligation> Obligations { get; set; }
    }

    public class Obligation
    {
        [JsonProperty("start")]
        public string Start { get; set; }
        [JsonProperty("end")]
        public string End { get; set; }
        [JsonProperty("due")]
        public string Due { get; set; }
        [JsonProperty("status")]
        public string Status { get; set; }
        [JsonProperty("periodKey")]
        public string PeriodKey { get; set; }
        /// <summary>
        /// Received stays null after deserialisation when the JSON omits it.
        /// </summary>
        [JsonProperty("received")]
        public string Received { get; set; }
    }
}
