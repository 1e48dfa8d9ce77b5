using Newtonsoft.Json;

namespace Plugins.Master.Common.Tracking.Models
{
    /// <summary>
    /// One outside service a tracked customer is set up for; the API addresses it by name.
    /// </summary>
    public class Integration
    {
        [JsonProperty("name")]
        public string Name { get; set; }
    }
}
