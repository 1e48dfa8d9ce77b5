/*
 * Wraps an HTTP lead-management service: it fetches a lead, a leads summary and a lead's messages,
 * posts a message and puts a status change, and turns each JSON response body into the matching
 * model. Every call follows the same path. It takes a client from the factory, then a policy and
 * an authentication context from the authentication service. It runs the request inside that
 * policy, and the request delegate copies the context's "AccessToken" entry into a Bearer header.
 * Endpoint paths are relative, all under _envoUrl, and the summary query string is assembled
 * positionally by urlBuilder.
 */
using Navigator.Packages.Authentication.Jwt;
using Newtonsoft.Json;
using Newtonsoft.Json.Serialization;
using System;
using System.Collections;
using System.Collections.Generic;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Text;
using System.Threading.Tasks;

namespace Plugins.Master.AutoTrader.API
{
    public class LeadManagementApi : ILeadManagementApi, IDisposable
    {
        private readonly AutoTraderClientFactory _clientFactory;
        private readonly JsonSerializerSettings _serializerSettings;
        private readonly AuthenticationService _authenticationService;
        /// <summary>
        /// Relative prefix for every endpoint path; the base address given to the client factory
        /// supplies the host.
        /// </summary>
        private string _envoUrl = "/service/leads-v1";

        /// <summary>
        /// The same token repository goes to both the authentication service and the client
        /// factory. The JWT service is pointed at the leads authentication address from the plugin
        /// settings.
        /// </summary>
        public LeadManagementApi(IJwtTokenRepository tokenRepository, string baseAddress)
        {
            _authenticationService = new AuthenticationService(tokenRepository, new JwtService(Plugins.Master.Common.PluginSettings.AutoTraderLeadsAuthenticationAddress));
            _clientFactory = new AutoTraderClientFactory(tokenRepository, baseAddress);
            _serializerSettings = GetJsonSerializerSettings();
        }

        /// <summary>
        /// The authentication context is awaited before ExecuteAsync starts, and the delegate reads
        /// the token from it when the request is built. The leadId is placed into the path as
        /// given.
        /// </summary>
        public async Task<Lead> GetLeadAsync(string leadId)
        {
            HttpClient client = _clientFactory.CreateClient();
            var policy = _authenticationService.EnsureAuthorisationPolicy();

            HttpResponseMessage response = await policy.ExecuteAsync(
                context =>
                {
                    client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                    return client.GetAsync(_envoUrl + $"/leads/{leadId}");
                }, await _authenticationService.GetAuthenticationContextAsync()
            );
            Lead result = JsonConvert.DeserializeObject<Lead>(await response.Content.ReadAsStringAsync());
            return result;
        }

        /// <summary>
        /// If optionalParameters is null or empty, the named arguments fill a six-slot list in
        /// urlBuilder's order; otherwise the named arguments are ignored. Unset values become "",
        /// and page and pageSize are kept only when positive. Example: retailerId "R1", page 2
        /// gives {"R1","","","","2",""}, which requests
        /// /service/leads-v1/leads/summary?retailerId=R1&amp;page=2.
        /// </summary>
        public async Task<LeadsSummary> GetSummaryAsync(ArrayList optionalParameters, string retailerId = "", string status = "", string fromDate = null, string toDate = "", int page = 0, int pageSize = 0)
        {
            if (optionalParameters == null || optionalParameters.Count == 0)
                optionalParameters = new ArrayList { retailerId ?? "", status ?? "", fromDate ?? "", toDate ?? "", page > 0 ? page.ToString() : "", pageSize > 0 ? pageSize.ToString() : "" };
            HttpClient client = _clientFactory.CreateClient();
            var policy = _authenticationService.EnsureAuthorisationPolicy();
            HttpResponseMessage response = await policy.ExecuteAsync(
                context =>
                {
                    client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                    // The query string comes from optionalParameters, or from the named parameters
                    // when that list is empty, so their order must follow the positions urlBuilder expects.
                    return client.GetAsync(urlBuilder(_envoUrl + "/leads/summary", optionalParameters) ?? "");
                }, await _authenticationService.GetAuthenticationContextAsync()
            );

            return JsonConvert.DeserializeObject<LeadsSummary>(await response.Content.ReadAsStringAsync());
        }

        /// <summary>
        /// Same flow as GetLeadAsync; the body is read as a JSON array of messages.
        /// </summary>
        public async Task<List<Message>> GetLeadMessagesAsync(string leadId)
        {
            HttpClient client = _clientFactory.CreateClient();
            var policy = _authenticationService.EnsureAuthorisationPolicy();
            HttpResponseMessage response = await policy.ExecuteAsync(
                context =>
                {
                    client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                    return client.GetAsync(_envoUrl + $"/leads/{leadId}/messages");
                }, await _authenticationService.GetAuthenticationContextAsync()
            );

            return JsonConvert.DeserializeObject<List<Message>>(await response.Content.ReadAsStringAsync());
        }

        public async Task<MessageRawResponse> PostLeadMessageAsync(string leadId, MessageRaw messageToPost)
        {
            string content = Task.Run(() => JsonConvert.SerializeObject(messageToPost)).Result;
            // The body is serialised once, before the policy runs, and each attempt posts its own
            // content object.
            HttpClient client = _clientFactory.CreateClient();
            var policy = _authenticationService.EnsureAuthorisationPolicy();

            HttpResponseMessage response = await policy.ExecuteAsync(
                context =>
                {
                    client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                    // The serialised message is sent as UTF-8 with an application/json content
                    // type.
                    return client.PostAsync(_envoUrl + $"/leads/{leadId}/messages", new StringContent(content, Encoding.UTF8, "application/json"));
                }, await _authenticationService.GetAuthenticationContextAsync()
            );

            return JsonConvert.DeserializeObject<MessageRawResponse>(await response.Content.ReadAsStringAsync());
        }

        public async Task<ErrorWrapper> PutLeadStatusAsync(string leadId, string status)
        {
            HttpClient client = _clientFactory.CreateClient();
            var policy = _authenticationService.EnsureAuthorisationPolicy();

            HttpResponseMessage response = await policy.ExecuteAsync(
            context =>
            {
                client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", context["AccessToken"].ToString());
                // The status string is sent as the raw body of a StringContent with its default
                // text/plain media type, not wrapped or encoded as JSON. The response body is read
                // as an ErrorWrapper.
                return client.PutAsync(_envoUrl + $"/leads/{leadId}/status", new StringContent(status));
            }, await _authenticationService.GetAuthenticationContextAsync()
            );

            return JsonConvert.DeserializeObject<ErrorWrapper>(await response.Content.ReadAsStringAsync());
        }

        /// <summary>
        /// Maps each list position to a fixed query key: 0 retailerId, 1 status, 2 fromDate, 3
        /// toDate, 4 page, 5 pageSize. Positions past 5 match no case and add nothing. Example:
        /// {"", "open", "", "", "", "20"} yields urlPart + "?status=open&amp;pageSize=20".
        /// </summary>
        private string urlBuilder(string urlPart, ArrayList parameterList)
        {
            var completeUrl = String.Empty;
            for (int i = 0; i < parameterList.Count; i++)
            {
                // Empty entries are skipped, so the value keeps its key only through its position,
                // and blanks never produce a key with no value.
                if (parameterList[i].ToString() != String.Empty)
                    switch (i)
                    {
                        // Index 0 is the first entry the loop can meet, so it assigns without a
                        // leading "&".
                        case 0:
                            completeUrl = "retailerId=" + parameterList[i].ToString();
                            break;
                        case 1:
                            // Whichever non-empty entry comes first starts the string without "&";
                            // every later one appends "&key=value".
                            if (completeUrl == String.Empty)
                                completeUrl = "status=" + parameterList[i].ToString();
                            else
                                completeUrl += "&status=" + parameterList[i].ToString();
                            break;
                        case 2:
                            if (completeUrl == String.Empty)
                                completeUrl = "fromDate=" + parameterList[i].ToString();
                            else
                                completeUrl += "&fromDate=" + parameterList[i].ToString();
                            break;
                        case 3:
                            if (completeUrl == String.Empty)
                                completeUrl = "toDate=" + parameterList[i].ToString();
                            else
                                completeUrl += "&toDate=" + parameterList[i].ToString();
                            break;
                        case 4:
                            if (completeUrl == String.Empty)
                                completeUrl = "page=" + parameterList[i].ToString();
                            else
                                completeUrl += "&page=" + parameterList[i].ToString();
                            break;
                        case 5:
                            if (completeUrl == String.Empty)
                                completeUrl = "pageSize=" + parameterList[i].ToString();
                            else
                                completeUrl += "&pageSize=" + parameterList[i].ToString();
                            break;
                    }
            }
            // With no non-empty entries the bare path is returned, without a trailing "?".
            if (completeUrl == String.Empty)
                return urlPart;
            else
                return urlPart + "?" + completeUrl;
        }

        /// <summary>
        /// Builds settings that write camelCase property names, indent the output and leave out
        /// null-valued properties.
        /// </summary>
        private JsonSerializerSettings GetJsonSerializerSettings()
        {
            DefaultContractResolver contractResolver = new DefaultContractResolver
            {
                NamingStrategy = new CamelCaseNamingStrategy()
            };

            JsonSerializerSettings serializerSettings = new JsonSerializerSettings
            {
                ContractResolver = contractResolver,
                Formatting = Formatting.Indented,
                NullValueHandling = NullValueHandling.Ignore,
            };
            return serializerSettings;
        }

        #region IDisposable Support
        public void Dispose()
        {
        }

        #endregion
    }
}
