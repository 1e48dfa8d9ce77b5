/*
 * Holds a dealer's name, email and password, sent as the JSON fields name, email and pass.
 */
using Newtonsoft.Json;

namespace Navigator.Packages.Authentication.Jwt.Models
{
    public class MotoriviseTokenRequest
    {
        [JsonProperty("name")]
        public string DealerName { get; set; }

        [JsonProperty("email")]
        public string DealerEmail { get; set; }

        [JsonProperty("pass")]
        public string DealerPassword { get; set; }
    }
}
