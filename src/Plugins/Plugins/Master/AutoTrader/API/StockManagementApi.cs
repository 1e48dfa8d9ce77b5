/*
 * Wraps a remote stock-management HTTP service: vehicle lookup by registration, creating, updating
 * and searching stock adverts, uploading images, and posting vehicle metrics. Each call creates an
 * HttpClient from the factory, gets a Polly policy and an authentication context from the
 * authentication service, and runs the request inside that policy with a bearer token read from
 * the context's AccessToken entry. Most methods turn the response into a ResponseWrapper holding
 * either the deserialized body or an error message. The metrics and valuation methods return the
 * deserialized body directly. The advert post and patch also catch exceptions raised while running
 * the request and report the exception message as a failed result.
 */
using Navigator.Core.Common;
using Navigator.Packages.Authentication.Jwt;
using Newtonsoft.Json;
using Newtonsoft.Json.Serialization;
using Polly;
using System;
using System.Linq;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Text;
using System.Threading.Tasks;

namespace Plugins.Master.AutoTrader.API
{
    public class StockManagementApi : IStockManagementApi, IDisposable
    {
        private readonly AutoTraderClientFactory _clientFactory;
        /// <summary>
        /// Built once by GetJsonSerializerSettings and used only when serializing advert payloads
        /// for PostAdvertAsync and PatchAdvertAsync.
        /// </summary>
        private readonly JsonSerializerSettings _serializerSettings;
        private readonly AuthenticationService _authenticationService;
        /// <summary>
        /// Relative path prefix placed before every endpoint path, as in
        /// "service/stock-management/stock".
        /// </summary>
        private readonly string _envoUrl = "service/stock-management";
        /// <summary>
        /// Sent as the advertiserId query parameter on vehicle lookup, advert post and patch, and
        /// image upload; the search and metrics calls do not add it themselves.
        /// </summary>
        private readonly string _advertiserId;

        /// <summary>
        /// The same token repository is given to both the authentication service and the client
        /// factory, so both read tokens from one store.
        /// </summary>
        public StockManagementApi(IJwtTokenRepository tokenRepository, string autoTraderBaseAddress, string advertiserId, string authBaseAddress)
        {
            _authenticationService = new AuthenticationService(tokenRepository, new JwtService(authBaseAddress));
            _clientFactory = new AutoTraderClientFactory(tokenRepository, autoTraderBaseAddress);
            _serializerSettings = GetJsonSerializerSettings();
            _advertiserId = advertiserId;
        }

        public async Task<ResponseWrapper<VehicleData>> GetVehicleDataAsync(string registrationNumber, bool withMotTests = false, bool withFeatures = false, bool withBasicVehicleCheck = false, bool withFullVehicleCheck = false, bool withVehicleMetrics = false)
        {
            // Gives an empty string when every flag is false; otherwise a run of "&name=true"
            // pairs that slots between the registration and advertiserId parameters.
            var optionalParameter = BuildVehicleLookupOptionalParameters(withMotTests, withFeatures, withBasicVehicleCheck, withFullVehicleCheck, withVehicleMetrics);
            var client = _clientFactory.CreateClient();
            // The context is awaited and built before ExecuteAsync runs, and Polly passes that
            // same context object into each execution of the delegate.
            var policy = _authenticationService.EnsureAuthorisationPolicy();
            var response = await policy.ExecuteAsync(context =>
            {
                // The header is set inside the delegate, not before it, so each execution the
                // policy makes reads whatever token the context holds at that moment.
                client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                // Example: a registration of X with only withFeatures set gives
                // "service/stock-management/vehicles?registration=X&features=true&advertiserId="
                // followed by the stored id.
                return client.GetAsync($"{_envoUrl}/vehicles?registration={registrationNumber}{optionalParameter}&advertiserId={_advertiserId}");
            }, await _authenticationService.GetAuthenticationContextAsync());

            var result = new ResponseWrapper<VehicleData>();
            if (response.IsSuccessStatusCode)
            {
                result.IsSuccess = true;
                result.Data = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<VehicleData>();
            }
            else
            {
                result.IsSuccess = false;
                var error = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<UnsuccessfulResponseMessage>();
                // A top-level message wins when it is non-empty; otherwise the first entry of
                // Messages is formatted as "Type - Message". If the body does not deserialize or
                // has no entries, every part is null and the message is just " - ".
                result.Message = (error?.message).IsNullOrEmpty() ? $"{error?.Messages?.FirstOrDefault()?.Type} - {error?.Messages?.FirstOrDefault()?.Message}" : error.message;
            }

            return result;
        }

        public async Task<ResponseWrapper<VehicleAdvert>> PostAdvertAsync(VehicleAdvert vehicleAdvert)
        {
            var client = _clientFactory.CreateClient();
            var stringPayload = JsonConvert.SerializeObject(vehicleAdvert, _serializerSettings);
            // Stays empty unless running the request throws; an empty value is what routes the
            // method to normal response handling.
            var validationResponsePhraseForICStatus = string.Empty;
            var policy = _authenticationService.EnsureAuthorisationPolicy();
            // Placeholder replaced by the real response; it is only read when no exception was
            // caught.
            var response = new HttpResponseMessage();
            // The await on GetAuthenticationContextAsync is an argument inside this try, so a
            // failure while building the context is caught and reported in the same way as a
            // failed request.
            try
            {
                response = await policy.ExecuteAsync(context =>
                {
                    client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                    return client.PostAsync($"{_envoUrl}/stock?advertiserId={_advertiserId}", new StringContent(stringPayload, Encoding.UTF8, "application/json"));
                }, await _authenticationService.GetAuthenticationContextAsync());
            }
            catch (Exception ex)
            {
                // Any exception, including one from the policy itself, becomes a failed
                // ResponseWrapper carrying only the exception message.
                validationResponsePhraseForICStatus = ex.Message;
            }

            if (validationResponsePhraseForICStatus.IsNullOrEmpty())
            {
                var result = new ResponseWrapper<VehicleAdvert>();

                if (response.IsSuccessStatusCode)
                {
                    result.IsSuccess = true;
                    result.Data = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<VehicleAdvert>();
                }
                else
                {
                    result.IsSuccess = false;
                    var error = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<UnsuccessfulResponseMessage>();
                    // Unlike the lookup, image and search methods, this ignores any top-level
                    // message and always uses the "Type - Message" form of the first Messages
                    // entry.
                    result.Message = $"{error?.Messages?.FirstOrDefault()?.Type} - {error?.Messages?.FirstOrDefault()?.Message}";

                }
                return result;
            }
            else
            {
                return new ResponseWrapper<VehicleAdvert> { IsSuccess = false, Message = validationResponsePhraseForICStatus };

            }
        }

        public async Task<ResponseWrapper<Image>> PostImageAsync(string imageId, byte[] image)
        {
            using (var content = new MultipartFormDataContent())
            {
                // A null imageId becomes an empty file name for the multipart part.
                content.Add(new ByteArrayContent(image, 0, image.Length), "file", imageId ?? "");
                var client = _clientFactory.CreateClient();
                var policy = _authenticationService.EnsureAuthorisationPolicy();
                var response = await policy.ExecuteAsync(context =>
                {
                    client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                    // Each policy attempt posts its own multipart content object built from the
                    // same image bytes. The outer content is disposed when the using block ends.
                    var attemptContent = new MultipartFormDataContent();
                    attemptContent.Add(new ByteArrayContent(image, 0, image.Length), "file", imageId ?? "");
                    return client.PostAsync($"{_envoUrl}/images?advertiserId={_advertiserId}", attemptContent);
                }, await _authenticationService.GetAuthenticationContextAsync());

                var result = new ResponseWrapper<Image>();
                if (response.IsSuccessStatusCode)
                {
                    result.IsSuccess = true;
                    result.Data = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<Image>();
                }
                else
                {
                    result.IsSuccess = false;
                    var error = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<UnsuccessfulResponseMessage>();
                    // Same error-message choice as the vehicle lookup: a non-empty top-level
                    // message, else "Type - Message" from the first entry.
                    result.Message = (error?.message).IsNullOrEmpty() ? $"{error?.Messages?.FirstOrDefault()?.Type} - {error?.Messages?.FirstOrDefault()?.Message}" : error.message;
                }

                return result;
            }
        }

        public async Task<ResponseWrapper<VehicleAdvert>> PatchAdvertAsync(string autoTraderStockId, VehicleAdvert vehicleAdvert)
        {
            var client = _clientFactory.CreateClient();
            var stringPayload = JsonConvert.SerializeObject(vehicleAdvert, _serializerSettings);

            var validationResponsePhraseForICStatus = string.Empty;
            var policy = _authenticationService.EnsureAuthorisationPolicy();

            var response = new HttpResponseMessage();
            try
            {
                response = await policy.ExecuteAsync(context =>
                {
                    // An absolute URI is built by string concatenation onto client.BaseAddress, so
                    // the base address must end with a slash for the path to join correctly. A new
                    // HttpRequestMessage is made on each execution because one request message
                    // cannot be sent twice.
                    var request = new HttpRequestMessage(new HttpMethod("PATCH"), $"{client.BaseAddress}{_envoUrl}/stock/{autoTraderStockId}?advertiserId={_advertiserId}")
                    {
                        Content = new StringContent(stringPayload, Encoding.UTF8, "application/json")
                    };
                    // The token goes on this request's own headers, not on the client's default
                    // headers as in the other methods.
                    request.Headers.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                    return client.SendAsync(request);
                }, await _authenticationService.GetAuthenticationContextAsync());
            }
            catch (Exception ex)
            {
                validationResponsePhraseForICStatus = ex.Message;
            }

            if (validationResponsePhraseForICStatus.IsNullOrEmpty())
            {
                var result = new ResponseWrapper<VehicleAdvert>();

                if (response.IsSuccessStatusCode)
                {
                    result.IsSuccess = true;
                    result.Data = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<VehicleAdvert>();
                }
                else
                {
                    result.IsSuccess = false;
                    var error = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<UnsuccessfulResponseMessage>();
                    // Like PostAdvertAsync, only the first Messages entry is used for the failure
                    // text.
                    result.Message = $"{error?.Messages?.FirstOrDefault()?.Type} - {error?.Messages?.FirstOrDefault()?.Message}";
                }
                return result;
            }
            else
            {
                return new ResponseWrapper<VehicleAdvert> { IsSuccess = false, Message = validationResponsePhraseForICStatus };
            }
        }

        public async Task<ResponseWrapper<VehicleAdvertSearchResult>> GetAdvertAsync(VehicleAdvertSearchParameters parameters)
        {
            var client = this._clientFactory.CreateClient();
            // Gives "" when every search property is null, so the request path is just ".../stock"
            // with no query string.
            var parameterString = BuildVehicleSearchParameters(parameters);
            var policy = _authenticationService.EnsureAuthorisationPolicy();
            var response = await policy.ExecuteAsync(context =>
            {
                client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                return client.GetAsync($"{this._envoUrl}/stock{parameterString}");

            }, await _authenticationService.GetAuthenticationContextAsync());

            var result = new ResponseWrapper<VehicleAdvertSearchResult>();
            if (response.IsSuccessStatusCode)
            {
                result.IsSuccess = true;
                result.Data = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<VehicleAdvertSearchResult>();
            }
            else
            {
                result.IsSuccess = false;
                var error = (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<UnsuccessfulResponseMessage>();
                result.Message = (error?.message).IsNullOrEmpty() ? $"{error?.Messages?.FirstOrDefault()?.Type} - {error?.Messages?.FirstOrDefault()?.Message}" : error.message;
            }

            return result;
        }

        /// <summary>
        /// Returns the deserialized body directly: there is no ResponseWrapper, status check or
        /// error message.
        /// </summary>
        public async Task<VehicleData> GetVehicleDataWithValuationAndMetricsAsync(string registrationNumber, string odometerReading)
        {
            var client = _clientFactory.CreateClient();
            var policy = _authenticationService.EnsureAuthorisationPolicy();
            var response = await policy.ExecuteAsync(context =>
            {
                client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                // odometerReading is inserted raw after an ampersand with no name of its own, so
                // the caller must pass a complete "name=value" pair.
                return client.GetAsync($"{_envoUrl}/vehicles?registration={registrationNumber}&{odometerReading}&vehicleMetrics=true");
            }, await _authenticationService.GetAuthenticationContextAsync());
            return (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<VehicleData>();
        }

        public async Task<VehicleUpdatedMetrics> PostVehicleMetricsAsync(VehicleBaseUpdate vehicleMetrics)
        {
            // Serialized on the thread pool and without the camel-case advert settings, so
            // property names and null handling follow the serializer defaults.
            var stringPayload = await Task.Run(() => JsonConvert.SerializeObject(vehicleMetrics));
            var client = _clientFactory.CreateClient();
            var policy = _authenticationService.EnsureAuthorisationPolicy();
            var response = await policy.ExecuteAsync(context =>
            {
                client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                return client.PostAsync($"{_envoUrl}/vehicleMetrics", new StringContent(stringPayload, Encoding.UTF8, "application/json"));
            }, await _authenticationService.GetAuthenticationContextAsync());
            return (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<VehicleUpdatedMetrics>(); ;
        }

        /// <summary>
        /// Sends the same request to the same vehicleMetrics endpoint as PostVehicleMetricsAsync
        /// and differs only in the type the response body is read into.
        /// </summary>
        public async Task<VehicleValuation> PostVehicleValuationAsync(VehicleBaseUpdate vehicleMetrics)
        {
            var stringPayload = await Task.Run(() => JsonConvert.SerializeObject(vehicleMetrics));
            var client = _clientFactory.CreateClient();
            var policy = _authenticationService.EnsureAuthorisationPolicy();
            var response = await policy.ExecuteAsync(context =>
            {
                client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                return client.PostAsync($"{_envoUrl}/vehicleMetrics", new StringContent(stringPayload, Encoding.UTF8, "application/json"));
            }, await _authenticationService.GetAuthenticationContextAsync());
            return (await response.Content.ReadAsStreamAsync()).ReadAndDeserializeFromJson<VehicleValuation>(); ;
        }

        /// <summary>
        /// Property names are camel-cased, output is indented, and null-valued properties are left
        /// out of the payload entirely rather than sent as null.
        /// </summary>
        private JsonSerializerSettings GetJsonSerializerSettings()
        {
            var contractResolver = new DefaultContractResolver
            {
                NamingStrategy = new CamelCaseNamingStrategy()
            };

            return new JsonSerializerSettings
            {
                ContractResolver = contractResolver,
                Formatting = Formatting.Indented,
                NullValueHandling = NullValueHandling.Ignore
            };
        }

        /// <summary>
        /// Flags are appended in a fixed order, each with a leading ampersand. Example:
        /// withMotTests and withVehicleMetrics true give
        /// "&amp;motTests=true&amp;vehicleMetrics=true".
        /// </summary>
        private string BuildVehicleLookupOptionalParameters(bool withMotTests, bool withFeatures, bool withBasicVehicleCheck, bool withFullVehicleCheck, bool withVehicleMetrics)
        {
            var optionalParameter = string.Empty;

            if (withMotTests)
            {
                optionalParameter += "&motTests=true";
            }

            if (withFeatures)
            {
                optionalParameter += "&features=true";
            }

            if (withBasicVehicleCheck)
            {
                optionalParameter += "&basicVehicleCheck=true";
            }

            if (withFullVehicleCheck)
            {
                optionalParameter += "&fullVehicleCheck=true";
            }

            if (withVehicleMetrics)
            {
                optionalParameter += "&vehicleMetrics=true";
            }

            return optionalParameter;
        }

        /// <summary>
        /// Builds a query string from every public property of the parameters object whose value is
        /// not null, so adding a property to that type adds a query parameter with no change here.
        /// </summary>
        private string BuildVehicleSearchParameters(VehicleAdvertSearchParameters parameters)
        {
            var optionalParameter = new StringBuilder();
            // Reflection gives no guaranteed property order, so the order of parameters in the
            // query string should not be relied on.
            var properties = parameters.GetType().GetProperties().ToList();
            foreach (var prop in properties)
            {
                var value = prop.GetValue(parameters);
                if (value != null)
                {
                    // The first non-null property starts the query with "?" and later ones use
                    // "&". Example: two set properties give "?make=Ford&model=Focus" after each
                    // name passes through ToLowerCaseFirstLetter.
                    if (optionalParameter.Length == 0)
                    {
                        // The value is inserted through its ToString form with no URL encoding
                        // applied here.
                        optionalParameter.Append($"?{prop.Name.ToLowerCaseFirstLetter()}={value}");
                    }
                    else
                    {
                        optionalParameter.Append($"&{prop.Name.ToLowerCaseFirstLetter()}={value}");
                    }
                }
            }

            return optionalParameter.ToString();
        }

        public void Dispose()
        {

        }
    }
}
