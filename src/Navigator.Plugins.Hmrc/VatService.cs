/*
 * Calls the HMRC VAT API for one VRN at a time: obligations, returns, liabilities and payments.
 * Every public method follows the same path. It asks AuthenticationService for a retry policy and
 * the VRN's authentication context, then runs a lambda under that policy. The lambda builds the
 * query, puts the context's access token in the bearer header, applies any custom headers and
 * sends the request through HmrcClient's HttpClient. The method then deserialises a success
 * response or throws ApiException with the status code and body. The state they share is that
 * HttpClient's DefaultRequestHeaders, which each call rewrites before sending.
 */
using Navigator.Authentication.Oauth2;
using Navigator.Plugins.Hmrc.Configuration;
using Navigator.Plugins.Hmrc.Vat.Models;
using Newtonsoft.Json;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Text;
using System.Threading;
using System.Threading.Tasks;
using System.Web;

namespace Navigator.Plugins.Hmrc
{
    /// <summary>
    /// Callers reach the VAT endpoints through this contract; every method takes the VRN, which
    /// selects both the URL path and the authentication context, and an optional header dictionary
    /// that is applied to the shared client only when it is non-null.
    /// </summary>
    public interface IVatService
    {
        /// <summary>
        /// The configuration the implementation was constructed with, exposed to callers.
        /// </summary>
        HmrcConfig Config { get; }
        /// <summary>
        /// Obligations within a date range, filtered by status only when a non-empty status is
        /// given.
        /// </summary>
        Task<ObligationResponseModel> RetrieveVatObligationsAsync(string vrn, string dateFrom, string dateTo, string status, IDictionary<string, string> customHeaders = null);
        /// <summary>
        /// Obligations within a date range with no status filter; the query carries only from and
        /// to.
        /// </summary>
        Task<ObligationResponseModel> RetrieveVatObligationsAsync(string vrn, string dateFrom, string dateTo, IDictionary<string, string> customHeaders = null);

        /// <summary>
        /// Get a list of obligations for a given VRN which are open.
        /// </summary>
        Task<ObligationResponseModel> RetrieveOpenVatObligationsAsync(string vrn, IDictionary<string, string> customHeaders = null);

        /// <summary>
        /// Posts the return in the model for this VRN and returns the API's submission result.
        /// </summary>
        Task<VatReturnSubmissionResultModel> SubmitVatReturnForPeriodAsync(string vrn, VatReturnSubmissionModel request, IDictionary<string, string> customHeaders = null);
        /// <summary>
        /// Reads back one submitted return by period key, deserialised into the same model type
        /// that is used to submit.
        /// </summary>
        Task<VatReturnSubmissionModel> ViewVatReturnAsync(string vrn, string periodKey, IDictionary<string, string> customHeaders = null);
        /// <summary>
        /// Liabilities within the given from and to range.
        /// </summary>
        Task<LiabilitiesResponseModel> RetrieveVatLiabilitiesAsync(string vrn, string dateFrom, string dateTo, IDictionary<string, string> customHeaders = null);
        /// <summary>
        /// Payments within the given from and to range.
        /// </summary>
        Task<PaymentsResponseModel> RetrieveVatPaymentsAsync(string vrn, string dateFrom, string dateTo, IDictionary<string, string> customHeaders = null);
    }

    /// <summary>
    /// Each call sets the bearer token and custom headers on the shared default headers, so
    /// concurrent calls on one client can overwrite each other's values.
    /// </summary>
    public class VatService : IVatService
    {
        #region Properties

        /// <summary>
        /// Returned through the interface; the request code below takes its host and fraud headers
        /// from the HmrcClient instead, which receives its own HmrcConfig.
        /// </summary>
        public HmrcConfig Config { get; private set; }

        /// <summary>
        /// Its HttpClient is shared by every method, and each call changes the Authorization header
        /// and custom default headers on it before sending.
        /// </summary>
        private readonly HmrcClient _client;

        /// <summary>
        /// Supplies, per VRN, the retry policy and the context dictionary from which each lambda
        /// reads "access_token".
        /// </summary>
        private readonly AuthenticationService _authenticationService;

        #endregion

        #region Constructor

        /// <summary>
        /// Nothing is null-checked here, so a null client or authentication service shows up as a
        /// NullReferenceException on the first call rather than at construction.
        /// </summary>
        public VatService(HmrcConfig config, ITokenRepository tokenRepository, HmrcClient client, AuthenticationService authenticationService)
        {
            Config = config;
            _authenticationService = authenticationService;
            _client = client;
        }

        #endregion

        #region Public Methods

        public async Task<PaymentsResponseModel> RetrieveVatPaymentsAsync(string vrn, string dateFrom, string dateTo, IDictionary<string, string> customHeaders = null)
        {
            // The policy retries once on 401 or 403 after refreshing the token stored in the
            // context.
            var authPolicy = _authenticationService.EnsureAuthorisationPolicy(vrn);

            // The context is fetched before the lambda runs; on retry the lambda reads the
            // refreshed "access_token" from the same context.
            var response = await authPolicy.ExecuteAsync(async context =>
            {
                // ParseQueryString on an empty string yields an empty collection whose ToString
                // URL-encodes each pair and joins them with '&', so a from value of "a b" is sent
                // as from=a+b.
                NameValueCollection query = HttpUtility.ParseQueryString(string.Empty);
                query["from"] = dateFrom;
                query["to"] = dateTo;

                // Set inside the lambda so the retry attempt picks up the refreshed token.
                _client.Client.DefaultRequestHeaders.Authorization
                    = new AuthenticationHeaderValue("Bearer", context["access_token"].ToString());

                // When no headers are passed, SetCustomHeaders is skipped, so custom headers added
                // by an earlier call, including a Gov-Test-Scenario value, are still sent.
                if (customHeaders != null)
                {
                    SetCustomHeaders(customHeaders);
                }
                var cts = new CancellationTokenSource();
                var ct = cts.Token;

                // The path starts with '/', so it replaces any path part of the base address and
                // keeps only its scheme and host; the VRN is inserted without encoding.
                return await _client.Client.GetAsync($"/organisations/vat/{vrn}/payments?{query}");
            }, await _authenticationService.GetAuthenticationContextAsync(vrn));

            if (response.IsSuccessStatusCode)
            {
                // Only 2xx responses are deserialised; any other status, including a 401 or 403
                // left after the single retry, becomes an ApiException carrying the body text.
                return ApiExtensions.DeserializeJsonFromStream<PaymentsResponseModel>(await response.Content.ReadAsStreamAsync());
            }

            var statusCode = response.StatusCode;
            var requestContent = await response.Content.ReadAsStringAsync();

            throw new ApiException(statusCode, requestContent);
        }

        /// <summary>
        /// Clears a previous test-scenario header so it does not carry over to a later request,
        /// then adds the new headers.
        /// </summary>
        private void SetCustomHeaders(IDictionary<string, string> headers)
        {
            // Only "Gov-Test-Scenario" is removed; other custom headers stay on the client, and
            // adding an existing name again appends another value.
            _client.Client.DefaultRequestHeaders.Remove("Gov-Test-Scenario");

            // An empty dictionary only removes the test-scenario header; DefaultRequestHeaders.Add
            // throws InvalidOperationException for content-header names such as Content-Type and
            // FormatException for a malformed name.
            foreach (var header in headers)
            {
                // Values are URL-encoded just as the fraud headers are.
                _client.Client.DefaultRequestHeaders.Add(header.Key, HttpUtility.UrlEncode(header.Value));
            }
        }

        /// <summary>
        /// Same flow as RetrieveVatPaymentsAsync but on the liabilities path: from and to in the
        /// query, bearer token from the context, custom headers, then deserialise or throw
        /// ApiException.
        /// </summary>
        public async Task<LiabilitiesResponseModel> RetrieveVatLiabilitiesAsync(string vrn, string dateFrom, string dateTo, IDictionary<string, string> customHeaders = null)
        {
            var authPolicy = _authenticationService.EnsureAuthorisationPolicy(vrn);

            var response = await authPolicy.ExecuteAsync(async context =>
            {
                NameValueCollection query = HttpUtility.ParseQueryString(string.Empty);
                query["from"] = dateFrom;
                query["to"] = dateTo;

                // Read again from the context on each attempt, so a retry after a 401 or 403 sends
                // the refreshed token.
                _client.Client.DefaultRequestHeaders.Authorization
                    = new AuthenticationHeaderValue("Bearer", context["access_token"].ToString());

                if (customHeaders != null)
                {
                    SetCustomHeaders(customHeaders);
                }
                var cts = new CancellationTokenSource();
                var ct = cts.Token;

                return await _client.Client.GetAsync($"/organisations/vat/{vrn}/liabilities?{query}");
            }, await _authenticationService.GetAuthenticationContextAsync(vrn));

            if (response.IsSuccessStatusCode)
            {
                return ApiExtensions.DeserializeJsonFromStream<LiabilitiesResponseModel>(await response.Content.ReadAsStreamAsync());
            }

            var statusCode = response.StatusCode;
            var requestContent = await response.Content.ReadAsStringAsync();

            throw new ApiException(statusCode, requestContent);
        }

        /// <summary>
        /// Posts the return as JSON; the same serialised body is sent again if the policy retries
        /// after a 401 or 403.
        /// </summary>
        public async Task<VatReturnSubmissionResultModel> SubmitVatReturnForPeriodAsync(string vrn, VatReturnSubmissionModel request, IDictionary<string, string> customHeaders = null)
        {
            var authPolicy = _authenticationService.EnsureAuthorisationPolicy(vrn);

            var response = await authPolicy.ExecuteAsync(async context =>
            {
                _client.Client.DefaultRequestHeaders.Authorization
                    = new AuthenticationHeaderValue("Bearer", context["access_token"].ToString());

                if (customHeaders != null)
                {
                    SetCustomHeaders(customHeaders);
                }
                var cts = new CancellationTokenSource();
                var ct = cts.Token;

                // A new StringContent is built for each attempt, because a sent content object is
                // disposed by HttpClient.
                StringContent stringContent = new StringContent(JsonConvert.SerializeObject(request), Encoding.UTF8, "application/json");

                // The relative returns path resolves against the base address like the GET calls,
                // and a success body is parsed as the submission result.
                return await _client.Client.PostAsync($"/organisations/vat/{vrn}/returns", stringContent, ct);
            }, await _authenticationService.GetAuthenticationContextAsync(vrn));

            if (response.IsSuccessStatusCode)
            {
                return ApiExtensions.DeserializeJsonFromStream<VatReturnSubmissionResultModel>(await response.Content.ReadAsStreamAsync());
            }

            var statusCode = response.StatusCode;
            var requestContent = await response.Content.ReadAsStringAsync();

            throw new ApiException(statusCode, requestContent);
        }

        /// <summary>
        /// Besides the VRN, the period key is the only per-call value in the path; no query string
        /// is sent.
        /// </summary>
        public async Task<VatReturnSubmissionModel> ViewVatReturnAsync(string vrn, string periodKey, IDictionary<string, string> customHeaders = null)
        {
            var authPolicy = _authenticationService.EnsureAuthorisationPolicy(vrn);

            var response = await authPolicy.ExecuteAsync(async context =>
            {
                _client.Client.DefaultRequestHeaders.Authorization
                    = new AuthenticationHeaderValue("Bearer", context["access_token"].ToString());

                if (customHeaders != null)
                {
                    SetCustomHeaders(customHeaders);
                }
                var cts = new CancellationTokenSource();
                var ct = cts.Token;

                // The period key is URL-encoded because it may contain characters such as '#',
                // which would otherwise start a URL fragment.
                return await _client.Client.GetAsync($"/organisations/vat/{vrn}/returns/{HttpUtility.UrlEncode(periodKey)}");
            }, await _authenticationService.GetAuthenticationContextAsync(vrn));

            if (response.IsSuccessStatusCode)
            {
                return ApiExtensions.DeserializeJsonFromStream<VatReturnSubmissionModel>(await response.Content.ReadAsStreamAsync());
            }

            var statusCode = response.StatusCode;

            var requestContent = await response.Content.ReadAsStringAsync();

            throw new ApiException(statusCode, requestContent);
        }

        /// <summary>
        /// Sends "status" only when it is non-empty; a null or empty status asks for obligations of
        /// every status.
        /// </summary>
        public async Task<ObligationResponseModel> RetrieveVatObligationsAsync(string vrn, string dateFrom, string dateTo, string status, IDictionary<string, string> customHeaders = null)
        {
            // The status key is added only when status is non-empty, so a null status builds the
            // same query as the overload without status.
            var authPolicy = _authenticationService.EnsureAuthorisationPolicy(vrn);

            var response = await authPolicy.ExecuteAsync(async context =>
            {
                // Null dates make the indexer assignments store nothing, so those keys are omitted
                // from the query string.
                NameValueCollection query = HttpUtility.ParseQueryString(string.Empty);
                query["from"] = dateFrom;
                query["to"] = dateTo;

                // With status "O" the query ends in &status=O; with an empty string the key is
                // absent.
                if (!string.IsNullOrEmpty(status))
                {
                    query["status"] = status;
                }

                _client.Client.DefaultRequestHeaders.Authorization
                    = new AuthenticationHeaderValue("Bearer", context["access_token"].ToString());

                if (customHeaders != null)
                {
                    SetCustomHeaders(customHeaders);
                }
                var cts = new CancellationTokenSource();
                var ct = cts.Token;

                return await _client.Client.GetAsync($"/organisations/vat/{vrn}/obligations?{query}");
            }, await _authenticationService.GetAuthenticationContextAsync(vrn));

            if (response.IsSuccessStatusCode)
            {
                return ApiExtensions.DeserializeJsonFromStream<ObligationResponseModel>(await response.Content.ReadAsStreamAsync());
            }

            var statusCode = response.StatusCode;
            var requestContent = await response.Content.ReadAsStringAsync();

            throw new ApiException(statusCode, requestContent);
        }

        /// <summary>
        /// Never sends status; otherwise it builds the same request as the overload above would
        /// with a null status.
        /// </summary>
        public async Task<ObligationResponseModel> RetrieveVatObligationsAsync(string vrn, string dateFrom, string dateTo, IDictionary<string, string> customHeaders = null)
        {
            var authPolicy = _authenticationService.EnsureAuthorisationPolicy(vrn);

            var response = await authPolicy.ExecuteAsync(async context =>
            {
                NameValueCollection query = HttpUtility.ParseQueryString(string.Empty);
                query["from"] = dateFrom;
                query["to"] = dateTo;

                _client.Client.DefaultRequestHeaders.Authorization
                    = new AuthenticationHeaderValue("Bearer", context["access_token"].ToString());

                if (customHeaders != null)
                {
                    SetCustomHeaders(customHeaders);
                }
                var cts = new CancellationTokenSource();
                var ct = cts.Token;

                return await _client.Client.GetAsync($"/organisations/vat/{vrn}/obligations?{query}");
            }, await _authenticationService.GetAuthenticationContextAsync(vrn));

            if (response.IsSuccessStatusCode)
            {
                return ApiExtensions.DeserializeJsonFromStream<ObligationResponseModel>(await response.Content.ReadAsStreamAsync());
            }

            var statusCode = response.StatusCode;
            var requestContent = await response.Content.ReadAsStringAsync();

            throw new ApiException(statusCode, requestContent);
        }

        /// <summary>
        /// Asks only for open obligations and sends no date range.
        /// </summary>
        public async Task<ObligationResponseModel> RetrieveOpenVatObligationsAsync(string vrn, IDictionary<string, string> customHeaders = null)
        {
            // "O" is the API's code for open obligations.
            const string openStatus = "O";
            // Policy and context are obtained as in the other methods; only the query differs.
            var authPolicy = _authenticationService.EnsureAuthorisationPolicy(vrn);

            var response = await authPolicy.ExecuteAsync(async context =>
            {
                NameValueCollection query = HttpUtility.ParseQueryString(string.Empty);
                // The query holds only status, so the request path is
                // /organisations/vat/{vrn}/obligations?status=O with no from or to.
                query["status"] = openStatus;

                _client.Client.DefaultRequestHeaders.Authorization
                    = new AuthenticationHeaderValue("Bearer", context["access_token"].ToString());

                if (customHeaders != null)
                {
                    SetCustomHeaders(customHeaders);
                }
                var cts = new CancellationTokenSource();
                var ct = cts.Token;

                return await _client.Client.GetAsync($"/organisations/vat/{vrn}/obligations?{query}");
            }, await _authenticationService.GetAuthenticationContextAsync(vrn));

            if (response.IsSuccessStatusCode)
            {
                return ApiExtensions.DeserializeJsonFromStream<ObligationResponseModel>(await response.Content.ReadAsStreamAsync());
            }

            var statusCode = response.StatusCode;
            var requestContent = await response.Content.ReadAsStringAsync();

            throw new ApiException(statusCode, requestContent);
        }

        #endregion
    }
}
