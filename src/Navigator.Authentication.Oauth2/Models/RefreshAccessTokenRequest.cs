/*
 * Token request body for the refresh grant, adding the required refresh token.
 */
using Newtonsoft.Json;

namespace Navigator.Authentication.Oauth2.Models
{
    public class RefreshAccessTokenRequest : BaseTokenRequest
    {
        [JsonProperty("refresh_token", Required = Required.Always)]
        public string RefreshToken { get; set; }
    }
}
