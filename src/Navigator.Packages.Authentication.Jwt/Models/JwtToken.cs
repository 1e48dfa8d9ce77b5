/*
 * Token reply shape; expires is kept as raw text, not parsed into a time.
 */
using Newtonsoft.Json;

namespace Navigator.Packages.Authentication.Jwt.Models
{
    public class JwtToken
    {
        [JsonProperty("access_token")]
        public string AccessToken { get; set; }

        [JsonProperty("expires")]
        public string Expires { get; set; }
    }
}
