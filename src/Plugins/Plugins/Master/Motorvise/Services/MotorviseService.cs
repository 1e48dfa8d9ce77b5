/*
 * Sends customer and account requests to the Motorvise API and maps each reply to a GenericResult.
 * Each call serializes its request with the shared settings, takes a fresh named client from
 * MotorviseClientFactory, and runs the POST inside the retry policy from
 * MotorviseAuthenticationService, which supplies the first access token in a Polly context and
 * replaces it after a 403. Both public methods take the same steps and differ only in the request
 * type; failures do not escape, they come back as a GenericResult with a message.
 */
using Newtonsoft.Json;
using Newtonsoft.Json.Converters;
using Newtonsoft.Json.Linq;
using Navigator.Packages.Authentication.Jwt.Models;
using Navigator.Packages.Authentication.Jwt;
using Plugins.Master.Motorvise.Models;
using Polly;
using Microsoft.Extensions.DependencyInjection;
using System.Net.Http;
using System;
using System.Net.Http.Headers;
using System.Threading.Tasks;
using System.Net;
using System.Text;
using Newtonsoft.Json.Serialization;

namespace Plugins.Master.Motorvise.Services
{
    public class MotorviseService : IMotorviseService, IDisposable
    {
        /// <summary>
        /// Constructor
        /// </summary>
        public MotorviseService(IJwtTokenRepository tokenRepository, string baseAddress, string authenticationBaseAddress, MotoriviseTokenRequest tokenRequest)
        {
            // Setup Motorvise authentication service.
            _authenticationService = new MotorviseAuthenticationService(tokenRepository, new MotorviseJwtService(authenticationBaseAddress), tokenRequest);

            // Create httpclient service.
            _clientFactory = new MotorviseClientFactory(tokenRepository, baseAddress);

            // Setup json serializer setting to use in serialzing requests.
            _serializerSettings = GetJsonSerializerSettings();
        }

        /// <summary>
        /// Http client service factory
        /// </summary>
        private readonly MotorviseClientFactory _clientFactory;

        /// <summary>
        /// Serializer setting.
        /// </summary>
        private readonly JsonSerializerSettings _serializerSettings;

        /// <summary>
        /// Authentication service
        /// </summary>
        private readonly MotorviseAuthenticationService _authenticationService;

        /// <summary>
        /// Add customer to Motorvise api.
        /// </summary>
        /// <param name="customerRequest"></param>
        /// <returns>GenericResult</returns>
        public async Task<GenericResult> PostCustomerAsync(AddCustomerRequest customerRequest)
        {
            try
            {
                // Null properties are left out and the JSON is indented.
                string serializedCustomerData = JsonConvert.SerializeObject(customerRequest, _serializerSettings);
                var httpContentString = new StringContent(serializedCustomerData, Encoding.UTF8, "application/json");
                // Clearing CharSet removes the charset parameter, so Content-Type reads plain
                // application/json while the body stays UTF-8 encoded.
                httpContentString.Headers.ContentType.CharSet = string.Empty;

                // CreateClient returns a new HttpClient on every call, so the Authorization header
                // set below belongs to this request only; base address and Accept header come from
                // the factory's named configuration.
                var client = _clientFactory.CreateClient();

                GenericResult result;

                // Execute request - Refreshing token if unauthenticated request.
                var policyWrap = _authenticationService.EnsureAuthorisationPolicy();
                // The context starts with a token fetched just before; if the first POST returns
                // 403 the policy fetches a token again, writes it into the context and the
                // repository, and runs the lambda once more. Any other status, or a second 403, is
                // returned as it is.
                var response = await policyWrap.ExecuteAsync(context =>
                {
                    // The header is set inside the lambda so the retry picks up the replaced
                    // token; a null token makes ToString throw, which ends in the catch below.
                    client.DefaultRequestHeaders.Authorization = new System.Net.Http.Headers.AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                    // An empty URI posts to the client's base address; the function to run travels
                    // in the name field of the body.
                    return client.PostAsync(string.Empty, httpContentString);
                }, await _authenticationService.GetAuthenticationContextAsync());

                result = new GenericResult();
                if (response.IsSuccessStatusCode)
                {
                    // Get back response and check if success and deserialize accordingly.
                    string responseString = await response.Content.ReadAsStringAsync();
                    // Parsing comes before the branch, so a 2xx body that is not a JSON object
                    // throws and is returned through the catch.
                    JObject json = JObject.Parse(responseString);

                    // Check if response is success and deserialize accordingly.
                    if (responseString.Contains("error"))
                    {
                        // The branch is chosen by a case-sensitive substring search for "error"
                        // over the whole body text, not by looking for the key; the chosen
                        // property's inner object supplies status, result and message.
                        result = JsonConvert.DeserializeObject<GenericResult>(json["error"].ToString());
                    }
                    else
                    {
                        result = JsonConvert.DeserializeObject<GenericResult>(json["response"].ToString());
                    }
                }
                else
                {
                    // Status code is failure, then set result to return reason message.
                    result.Message = "Unable to get a successfull status code from Motorvise services.";
                }

                return result;
            }
            catch (Exception ex)
            {
                // Serialization, network, token and parsing failures all end here, with Status 0
                // and Result null.
                return new GenericResult
                {
                    Message = ex.Message
                };
            }
        }

        /// <summary>
        /// Create account with Motorvise api.
        /// </summary>
        /// <param name="accountRequest"></param>
        /// <returns>GenericResult</returns>
        public async Task<GenericResult> GenerateAccountAsync(CreateAccountRequest accountRequest)
        {
            // Takes the same steps, with the same error handling, as PostCustomerAsync; only the
            // request type differs.
            try
            {
                string serializedCustomerData = JsonConvert.SerializeObject(accountRequest, _serializerSettings);
                var httpContentString = new StringContent(serializedCustomerData, Encoding.UTF8, "application/json");
                httpContentString.Headers.ContentType.CharSet = string.Empty;

                var client = _clientFactory.CreateClient();

                GenericResult result;

                // Execute request, refreshing token if unauthenticated.
                var policyWrap = _authenticationService.EnsureAuthorisationPolicy();
                var response = await policyWrap.ExecuteAsync(context =>
                {
                    client.DefaultRequestHeaders.Authorization = new System.Net.Http.Headers.AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                    return client.PostAsync(string.Empty, httpContentString);
                }, await _authenticationService.GetAuthenticationContextAsync());

                result = new GenericResult();
                if (response.IsSuccessStatusCode)
                {
                    string toString = await response.Content.ReadAsStringAsync();
                    JObject json = JObject.Parse(toString);

                    // Check for success and deserialize accordingly
                    if (toString.Contains("error"))
                    {
                        result = JsonConvert.DeserializeObject<GenericResult>(json["error"].ToString());
                    }
                    else
                    {
                        result = JsonConvert.DeserializeObject<GenericResult>(json["response"].ToString());
                    }
                }
                else
                {
                    // Status code is failure, then set result to return reason message.
                    result.Message = "Unable to get a successfull status code from Motorvise services.";
                }
                return result;
            }
            catch (Exception ex)
            {
                return new GenericResult
                { 
                    Message = ex.Message
                };
            }
        }

        /// <summary>
        /// Provide the serialization settings required to serialize requests that's sent to Motorvise services.
        /// </summary>
        /// <returns>JsonSerializerSetting</returns>
        private JsonSerializerSettings GetJsonSerializerSettings()
        {
            // Snake case applies only to properties without an explicit JsonProperty name; a bare
            // SalesSiteName would become sales_site_name.
            DefaultContractResolver contractResolver = new DefaultContractResolver
            {
                NamingStrategy = new SnakeCaseNamingStrategy()
            };

            return new JsonSerializerSettings
            {
                ContractResolver = contractResolver,
                Formatting = Newtonsoft.Json.Formatting.Indented,
                NullValueHandling = NullValueHandling.Ignore
            };
        }

        /// <summary>
        /// Dispose
        /// </summary>
        public void Dispose()
        {
        }
    }
}
