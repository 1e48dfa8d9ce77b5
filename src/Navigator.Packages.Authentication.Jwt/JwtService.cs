/*
 * Posts an empty body to an endpoint resolved against the base address given at construction. It
 * throws on a non-success status, then reads the reply's access_token and expires fields into a
 * token; fields missing from the reply stay null.
 */
using Navigator.Packages.Authentication.Jwt.Models;
using Newtonsoft.Json;
using System;
using System.Net.Http;
using System.Threading.Tasks;

namespace Navigator.Packages.Authentication.Jwt
{
    public class JwtService : IJwtService
    {
        private readonly HttpClient _client;

        public JwtService(string authenticationEndPoint)
        {
            _client = new HttpClient
            {
                BaseAddress = new Uri(authenticationEndPoint)
            };
        }

        public async Task<JwtToken> GetTokenAsync(string tokenEndPoint)
        {
            var result = await _client.PostAsync(tokenEndPoint, new StringContent(""));

            result.EnsureSuccessStatusCode();

            return JsonConvert.DeserializeObject<JwtToken>(await result.Content.ReadAsStringAsync());
        }
    }
}
