/*
 * Token request body for the authorization code grant, adding the required code.
 */
using Newtonsoft.Json;

namespace Navigator.Authentication.Oauth2.Models
{
    public class AccessTokenRequest : BaseTokenRequest
    {
        [JsonProperty("code", Required = Required.Always)]
        public string Code { get; set; }
    }
}
