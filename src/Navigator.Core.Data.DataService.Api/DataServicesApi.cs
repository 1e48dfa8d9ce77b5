/*
 * Wraps HTTP calls to a remote data service: uploading and downloading files as Base64 text,
 * querying file size, and running a named program remotely. Create builds an instance whose
 * private constructor sets up its own dependency container. From that container it resolves a
 * named HttpClient, configured with a base address and bearer token, and an NLog-backed logger.
 * Each request method takes a fresh client from the factory, builds an absolute URL from the
 * settings' base URL and sends the request. Upload failures are logged and rethrown, while the
 * download, size and program calls swallow exceptions and return null or 0.
 */
using System;
using System.IO;
using System.Net;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Text;
using System.Threading.Tasks;

using Microsoft.Extensions.DependencyInjection;
using Microsoft.Extensions.Logging;

using NLog.Extensions.Logging;

using Newtonsoft.Json;
using Newtonsoft.Json.Linq;
using Navigator.Core.Common;

using Core.Services.Models;

namespace Navigator.Core.Data.DataService.Api
{
    public class DataServiceApi
    {
        /// <summary>
        /// Container built once per instance, so every Create call gets its own HTTP client factory
        /// and logging setup.
        /// </summary>
        private IServiceProvider _serviceProvider;
        private readonly ConnectionSettings _connectionSettings;
        private readonly IHttpClientFactory _clientFactory;
        private readonly ILogger<DataServiceApi> _logger;

        /// <summary>
        /// The only way to obtain an instance, since the constructor is private.
        /// </summary>
        public static DataServiceApi Create(ConnectionSettings connectionSettings)
        {
            return new DataServiceApi(connectionSettings);
        }

        private DataServiceApi(ConnectionSettings settings)
        {
            _connectionSettings = settings;

            // Must follow the settings assignment, because ConfigureServices registers a client
            // callback that reads _connectionSettings.
            _serviceProvider = ConfigureServices();
            _clientFactory = _serviceProvider.GetRequiredService<IHttpClientFactory>();

            var loggerFactory = _serviceProvider.GetRequiredService<ILoggerFactory>();
            _logger = loggerFactory.CreateLogger<DataServiceApi>();
        }

        private IServiceProvider ConfigureServices()
        {
            // Create the DI container.
            IServiceCollection services = new ServiceCollection();

            services.AddHttpClient(
                "DataServiceHttpClient",
                client =>
                {
                    client.BaseAddress = new Uri(_connectionSettings.BaseUrl + "/api/");
                    // The API key is sent as a bearer token on every request made through this
                    // client.
                    client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", _connectionSettings.ApiKey);
                });

            // Clearing the providers first leaves NLog as the only log output.
            services.AddLogging(loggingBuilder =>
            {
                // configure Logging with NLog
                loggingBuilder.ClearProviders();
                loggingBuilder.AddNLog();
            });

            return services.BuildServiceProvider();
        }

        //==============================================
        // SAVE FILE AS BYTE ARRAY REQUEST
        public async Task PostFileAsync(string serverFilePath, byte[] data)
        {
            _logger.LogInformation("PostFile hit to write to " + serverFilePath);

            // Failures are logged and then rethrown, so callers can tell a failed upload from
            // a successful one.
            try
            {
                // The bytes travel as Base64 inside a JSON body, e.g. {1, 2, 3} becomes "AQID";
                // null data throws here and is logged and rethrown like any other failure.
                FileFormModel uploadFileModel = new FileFormModel
                {
                    DestinationFilePath = serverFilePath,
                    FileContent = System.Convert.ToBase64String(data)
                };
                var content = new StringContent(Newtonsoft.Json.JsonConvert.SerializeObject(uploadFileModel), Encoding.UTF8, "application/json");

                var httpClient = _clientFactory.CreateClient("DataServiceHttpClient"); //NOTE: c# client with BaseAddress from settings
                var targetUrl = _connectionSettings.BaseUrl + "api/files";
                var response = await httpClient.PostAsync(targetUrl, content);
                // A non-success status throws HttpRequestException, which reaches the catch and is
                // rethrown.
                response.EnsureSuccessStatusCode();
            }
            catch (Exception ex)
            {
                _logger.LogError("DataServiceApi.cs_PostFileAsync - Error: " + ex.Message);
                throw;
            }
        }//PostFileAsync

        //==============================================
        // GET FILE TO BYTE ARRAY REQUEST
        public async Task<byte[]> GetFileAsync(string serverFilePath)
        {
            try
            {
                var httpClient = _clientFactory.CreateClient("DataServiceHttpClient"); //NOTE: c# client with BaseAddress from settings
                // UrlEncode escapes the whole path as one segment, so "dir/a b.txt" becomes
                // "dir%2Fa+b.txt".
                var targetUrl = _connectionSettings.BaseUrl + "api/files/" + WebUtility.UrlEncode(serverFilePath);
                var response = await httpClient.GetAsync(targetUrl);
                response.EnsureSuccessStatusCode();

                string jsonString = await response.Content.ReadAsStringAsync();
                // The entire response body is decoded as Base64; a body that is not valid Base64
                // throws and, like network or status errors, ends in a null result, so callers
                // must check for null.
                MemoryStream stream = new MemoryStream(Convert.FromBase64String(jsonString));
                return stream.ToArray();
            }
            catch (Exception)
            {
                return null;
            }
        }//GetFileAsync

        //==============================================
        // GET FILE TO BYTE ARRAY REQUEST
        public async Task<byte[]> GetFileAsync(string serverFilePath, int offset, int length)
        {
            var queryString = string.Empty;
            // A query is added only when either value is positive, e.g. offset 0 and length 10
            // gives "offset=0&length=10", while 0 and 0 sends no query at all.
            if (offset > 0 || length > 0) { queryString = $"offset={offset}&length={length}"; }

            var targetUrl = "api/files/" + WebUtility.UrlEncode(serverFilePath);
            if (!string.IsNullOrEmpty(queryString)) { targetUrl = $"{targetUrl}?{queryString}"; }
            var uriBuilder = new UriBuilder(_connectionSettings.BaseUrl + targetUrl);
            // This replaces the query UriBuilder already parsed from the string with the same
            // value, so it appears once in the final URI.
            if (!string.IsNullOrEmpty(queryString)) { uriBuilder.Query = queryString; }

            try
            {
                var httpClient = _clientFactory.CreateClient("DataServiceHttpClient"); //NOTE: c# client with BaseAddress from settings
                var response = await httpClient.GetAsync(uriBuilder.Uri);
                response.EnsureSuccessStatusCode();

                string jsonString = await response.Content.ReadAsStringAsync();
                MemoryStream stream = new MemoryStream(Convert.FromBase64String(jsonString));
                return stream.ToArray();
            }
            catch (Exception)
            {
                return null;
            }
        }//GetFileAsync

        //==============================================
        // GET FILE SIZE
        // Request size of file on server/cloud        
        public async Task<long> GetFileSizeAsync(string serverFilePath)
        {
            try
            {
                var httpClient = _clientFactory.CreateClient("DataServiceHttpClient"); //NOTE: c# client with BaseAddress from settings
                var targetUrl = _connectionSettings.BaseUrl + "api/files/" + WebUtility.UrlEncode(serverFilePath) + "/filesize";
                // The status code is not checked before parsing, so an error body also goes to
                // ReadAsJsonAsync; since any exception yields 0, a returned 0 can mean a real size
                // of zero or a failure.
                var response = await httpClient.GetAsync(targetUrl);

                var size = await response.Content.ReadAsJsonAsync<long>();
                return size;
            }
            catch (Exception)
            {
                return 0;
            }
        }

        //==============================================
        // CALLPROG
        // control characters in the result are replaced by unicode chars:
        //  [0x0D][carriagereturn] becomes [Utf32fe]
        //  [0x0A][newline] becomes [Utf32fd]
        //  [0x09] becomes [Utf32fc]
        //  \r -> [Utf32fe]
        //  \n -> [Utf32fd]
        //  \t -> [Utf32fc]
        //
        public async Task<string> CallProgAsync(string progName, string progParams)
        {
            var inputData = new CallProgRequestModel
            {
                ProgramName = progName,
                ProgramParameters = progParams,
            };

            var json = JsonConvert.SerializeObject(inputData);
            var data = new StringContent(json);
            // StringContent defaults to text/plain; replacing the header makes it application/json
            // with no charset parameter.
            data.Headers.ContentType = new MediaTypeHeaderValue("application/json");

            try
            {
                var httpClient = _clientFactory.CreateClient("DataServiceHttpClient"); //NOTE: c# client with BaseAddress from settings
                var targetUrl = _connectionSettings.BaseUrl + "api/callprog";
                var response = await httpClient.PostAsync(targetUrl, data);
                response.EnsureSuccessStatusCode();

                string vCallProgResults = await response.Content.ReadAsStringAsync();   
                // now, replace the control characters w/ the unicode chars
                var vConvertedReplaced = vCallProgResults.Replace(Char.ConvertFromUtf32(0x0D), Char.ConvertFromUtf32(0xFE)).Replace(Char.ConvertFromUtf32(0x0A), Char.ConvertFromUtf32(0xFD)).Replace(Char.ConvertFromUtf32(0x09), Char.ConvertFromUtf32(0xFC));
                // also must escape \r and \n and \t
                vConvertedReplaced = vConvertedReplaced.Replace("\\r", Char.ConvertFromUtf32(0xFE)).Replace("\\n", Char.ConvertFromUtf32(0xFD)).Replace("\\t", Char.ConvertFromUtf32(0xFC));
                return vConvertedReplaced;
            }
            catch (Exception)
            {
                // Exceptions, including those from an error status, yield null.
                return null;
            }
        }//CallProgAsync
    }

    /// <summary>
    /// Holds a discovery endpoint, a default base URL and a retry limit as plain settable
    /// properties with no validation.
    /// </summary>
    public class DataServiceApiSettings
    {
        public string DiscoveryEndpoint { get; set; }
        public string DefaultBaseUrl { get; set; }
        public int MaxRequestRetries { get; set; }
    }
}
