/*
 * Holds client credentials and a grant type, serialized under the explicit snake-case names in the
 * attributes.
 */
using Newtonsoft.Json;

namespace Navigator.Packages.Authentication.Jwt.Models
{
    public class Force24TokenRequest
    {
        [JsonProperty("client_id")]
        public string ClientId { get; set; }

        [JsonProperty("client_secret")]
        public string ClientSecret { get; set; }

        [JsonProperty("grant_type")]
        public string GrantType { get; set; }
    }
}
