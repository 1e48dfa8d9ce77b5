/*
 * Newtonsoft.Json binds each snake_case field of the reply to the property carrying the matching
 * JsonProperty name.
 */
using Newtonsoft.Json;

namespace Navigator.Authentication.Oauth2.Models
{
    /// <summary>
    /// Token endpoint reply, read with the OAuth2 field names.
    /// </summary>
    public class AccessToken
    {
        [JsonProperty("access_token")]
        public string Token { get; set; }

        [JsonProperty("token_type")]
        public string TokenType { get; set; }

        /// <summary>
        /// Token lifetime in seconds under OAuth2; if the reply omits it, the property stays 0.
        /// </summary>
        [JsonProperty("expires_in")]
        public int ExpiresIn { get; set; }

        [JsonProperty("refresh_token")]
        public string RefreshToken { get; set; }

        [JsonProperty("scope")]
        public string Scope { get; set; }
    }
}
