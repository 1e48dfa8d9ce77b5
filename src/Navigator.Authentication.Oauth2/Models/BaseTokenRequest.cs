/*
 * Adds client secret and grant type to the base fields, both required when the body is serialized.
 */
using Newtonsoft.Json;

namespace Navigator.Authentication.Oauth2.Models
{
    public abstract class BaseTokenRequest : BaseRequest
    {
        [JsonProperty("client_secret", Required = Required.Always)]
        public string ClientSecret { get; set; }


        [JsonProperty("grant_type", Required = Required.Always)]
        public string GrantType { get; set; }
    }
}
