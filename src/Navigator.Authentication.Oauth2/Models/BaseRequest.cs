/*
 * Base for request bodies; Json.NET requires both client id and redirect URI to be non-null when
 * serializing.
 */
using Newtonsoft.Json;

namespace Navigator.Authentication.Oauth2.Models
{
   public abstract class BaseRequest
    {
        [JsonProperty("client_id", Required = Required.Always)]
        public string ClientId { get; set; }


        [JsonProperty("redirect_uri", Required = Required.Always)]
        public string RedirectUri { get; set; }
    }
}
