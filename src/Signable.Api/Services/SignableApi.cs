/*
 * Serializes an Envelope to JSON and posts it to the envelopes path under the configured base
 * address. The reply body is then read into a SignableGenericResponse. The constructor creates one
 * SignableClientFactory, and each post asks it for a configured client.
 */
using Newtonsoft.Json;
using Signable.Api.Models;
using System;
using System.Net.Http;
using System.Text;
using System.Threading.Tasks;

namespace Signable.Api.Services
{
    public class SignableApi : ISignableApi
    {
        private readonly SignableClientFactory _clientFactory;
        private readonly string _envoUri = "envelopes";

        public SignableApi(string baseAddress, string apiKey)
        {
            _clientFactory = new SignableClientFactory(baseAddress, apiKey);
        }

        public async Task<SignableGenericResponse> PostEnvelopeAsync(Envelope envelope)
        {
            var httpClient = _clientFactory.CreateClient();
            var stringContent = new StringContent(JsonConvert.SerializeObject(envelope), Encoding.UTF8, "application/json");
  

            var httpResponseMessage = await httpClient.PostAsync(_envoUri, stringContent);
            var contents = await httpResponseMessage.Content.ReadAsStringAsync();

            var signableResponse = JsonConvert.DeserializeObject<SignableGenericResponse>(contents);
            // Success comes from the http field in the response body, not from the transport
            // status. Only 200 or 202 there counts, and a body without that field gives 0 and
            // false.
            signableResponse.IsSuccessfull = (signableResponse.Http == 200 || signableResponse.Http == 202);
            return signableResponse;
        }
    }
}
