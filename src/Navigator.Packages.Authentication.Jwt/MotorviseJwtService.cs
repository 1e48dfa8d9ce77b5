/*
 * Obtains access tokens by posting to endpoints relative to one base address set at construction.
 * The typed method serializes dealer credentials with the shared settings into a JSON body, while
 * the untyped method posts an empty body. Both throw on a non-success status and deserialize the
 * reply into a token.
 */
using Navigator.Packages.Authentication.Jwt.Models;
using Newtonsoft.Json;
using System;
using System.Net.Http;
using System.Text;
using System.Threading.Tasks;

namespace Navigator.Packages.Authentication.Jwt
{
    public class MotorviseJwtService : IJwtService
    {
        private readonly HttpClient _client;
        private readonly JsonSerializerSettings _serializerSettings;
        public MotorviseJwtService(string authenticationEndPoint)
        {
            _client = new HttpClient
            {
                BaseAddress = new Uri(authenticationEndPoint)
            };

            _serializerSettings = GetJsonSerializerSettings();
        }

        public async Task<JwtToken> GetMotorviseTokenAsync(string tokenEndPoint, MotoriviseTokenRequest request)
        {
            // Null fields are left out. The attribute names name, email and pass are not rewritten
            // by the snake-case strategy.
            var requestContent = new StringContent(JsonConvert.SerializeObject(request, _serializerSettings), Encoding.UTF8, "application/json");

            var result = await _client.PostAsync(tokenEndPoint, requestContent);

            // Throws on a non-2xx status before any body is read.
            result.EnsureSuccessStatusCode();

            return JsonConvert.DeserializeObject<JwtToken>(await result.Content.ReadAsStringAsync());
        }

        public async Task<JwtToken> GetTokenAsync(string tokenEndPoint)
        {
            // Sends an empty body, so the server gets no credentials and only the endpoint path
            // sets what is requested.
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
