/*
 * Fields read from a Motorvise reply; Status stays 0 whenever MotorviseService builds the result
 * itself on failure.
 */
using Newtonsoft.Json;

namespace Plugins.Master.Motorvise.Models
{
    public partial class GenericResult
    {
        [JsonProperty(PropertyName = "status")]
        public int Status { get; set; }

        [JsonProperty(PropertyName = "result")]
        public string Result { get; set; }

        [JsonProperty(PropertyName = "message")]
        public string Message { get; set; }
    }
}
