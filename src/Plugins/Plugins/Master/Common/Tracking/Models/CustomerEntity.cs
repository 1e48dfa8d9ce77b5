/*
 * JSON shape of a customer record exchanged by TrackableApi. JsonProperty maps each property to a
 * camelCase key, and Integrations holds that customer's integration records.
 */
using Newtonsoft.Json;
using System.Collections.Generic;

namespace Plugins.Master.Common.Tracking.Models
{
    public class CustomerEntity
    {
        [JsonProperty("id")]
        public string Id { get; set; }

        [JsonProperty("name")]
        public string Name { get; set; }

        [JsonProperty("transportType")]
        public string TransportType { get; set; }

        [JsonProperty("integrations")]
        public List<Integration> Integrations { get; set; }
    }
}
