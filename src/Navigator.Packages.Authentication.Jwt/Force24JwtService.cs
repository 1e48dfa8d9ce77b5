/*
 * Obtains access tokens by posting to endpoints relative to one base address fixed at
 * construction. The typed request method sends credentials as JSON built with the shared
 * serializer settings, while the untyped method posts an empty body. Both throw on a non-success
 * reply and map the response JSON onto a token.
 */
using Navigator.Packages.Authentication.Jwt.Models;
using Newtonsoft.Json;
using System;
using System.Net.Http;
using System.Text;
using System.Threading.Tasks;

namespace Navigator.Packages.Authentication.Jwt
{
    public class Force24JwtService : IJwtService
    {
        private readonly HttpClient _client;
        private readonly JsonSerializerSettings _serializerSettings;
        public Force24JwtService(string authenticationEndPoint)
        {
            _client = new HttpClient
            {
                BaseAddress = new Uri(authenticationEndPoint)
            };

            _serializerSettings = GetJsonSerializerSettings();
        }

        public async Task<JwtToken> GetForce24TokenAsync(string tokenEndPoint, Force24TokenRequest request)
        {
            // Null credential fields are left out of the body. The attribute names client_id,
            // client_secret and grant_type are kept as written, so the snake-case strategy does
            // not change them.
            var requestContent = new StringContent(JsonConvert.SerializeObject(request, _serializerSettings), Encoding.UTF8, "application/json");

            var result = await _client.PostAsync(tokenEndPoint, requestContent);

            // A non-2xx status throws here, so no body is parsed from a failed reply.
            result.EnsureSuccessStatusCode();

            // The reply is parsed with default settings; the token's own attributes map
            // access_token and expires.
            return JsonConvert.DeserializeObject<JwtToken>(await result.Content.ReadAsStringAsync());
        }

        public async Task<JwtToken> GetTokenAsync(string tokenEndPoint)
        {
            var result = await _client.PostAsync(tokenEndPoint, new StringContent(""));

            result.EnsureSuccessStatusCode();

            return JsonConvert.DeserializeObject<JwtToken>(await result.Content.ReadAsStringAsync());
        }

        private JsonSerializerSettings GetJsonSerializerSettings() =>
            new JsonSerializerSettings
            {
                ContractResolver = new Newtonsoft.Json.Serialization.DefaultContractResolver
                {
                    NamingStrategy = new Newtonsoft.Json.Serialization.SnakeCaseNamingStrategy()
                },
                Formatting = Formatting.Indented,
                NullValueHandling = NullValueHandling.Ignore
            };
    }
}
