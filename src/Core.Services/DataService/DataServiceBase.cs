/*
 * Base for HTTP clients that call a remote data service, with subclasses supplying the HttpClient
 * and the base URL. Each request builds its URL from SelectBaseUrl plus an endpoint path, opens a
 * fresh client, sends, and turns any non-success status into an exception. RequestAsync and
 * RequestAsyncFileStream retry a failed attempt after a fixed pause. The program call and file
 * methods make a single attempt. File content travels as Base64 text in both directions, and file
 * paths are URL-encoded into a single path segment under "files".
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Text;
using System.Threading.Tasks;
using Core.Services.Models;
using Navigator.Core.Common;
using Newtonsoft.Json;

namespace Core.Services.DataService
{
    /// <summary>
    /// CallProgAsync(string, string) stays abstract, so each subclass decides how a program name
    /// and parameters become a request.
    /// </summary>
    public abstract class DataServiceBase : ICoreDataService
    {
        /// <summary>
        /// Up to 5 attempts with 500 ms between them means at most 2000 ms of waiting before the
        /// last error is thrown.
        /// </summary>
        protected const int defaultMaxRequestRetries = 5;
        protected const int requestRetryDelayMs = 500;

        protected readonly Action<string> logFunction;
        protected readonly Random random = new Random();
        protected readonly int maxRequestRetries = defaultMaxRequestRetries;

        /// <summary>
        /// Called once per attempt, and the returned client is disposed after that attempt, so each
        /// call should hand back a client that may be disposed.
        /// </summary>
        protected abstract HttpClient CreateHttpClient();
        /// <summary>
        /// Called on every URL build, so a subclass can return a different base address on each
        /// attempt.
        /// </summary>
        protected abstract string SelectBaseUrl();

        protected DataServiceBase()
        {
        }

        protected virtual string BuildRequestUrl(string endpointPath)
        {
            return SelectBaseUrl() + "/" + endpointPath;
        }

        /// <summary>
        /// Posts the model as JSON and reads the JSON reply into TResponse, with one attempt only
        /// and no retry.
        /// </summary>
        protected virtual async Task<TResponse> CallProgRequestAsync<TResponse>(
            string endpointPath,
            CallProgRequestModel callProgModel)
        {
            string requestUrl = BuildRequestUrl(endpointPath);
            StringContent content = new StringContent(JsonConvert.SerializeObject(callProgModel));
            // StringContent(string) defaults to text/plain, so the header is replaced to mark the
            // body as JSON.
            content.Headers.ContentType = new MediaTypeHeaderValue("application/json");

            using (HttpClient httpClient = CreateHttpClient())
            {
                HttpResponseMessage response = await httpClient.PostAsync(requestUrl, content);
                if (response.IsSuccessStatusCode)
                {
                    return await response.Content.ReadAsJsonAsync<TResponse>();
                }

                throw new Exception("Request error - StatusCode: " + response.StatusCode);
            }
        }

        /// <summary>
        /// Sends a GET or a POST with retries and returns the parsed JSON body for GET, or
        /// default(TResponse) for a successful POST. Parameters are joined as key=value pairs
        /// without encoding, e.g. {a=1, b=2} gives "?a=1&amp;b=2".
        /// </summary>
        protected virtual async Task<TResponse> RequestAsync<TResponse>(
            HttpMethod method, string endpointPath, KeyValuePair<string, string>[] requestParams = null, byte[] data = null)
        {
            string query = null;
            if (requestParams != null)
            {
                string[] strArray = requestParams
                    .Select(requestParam => requestParam.Key + "=" + requestParam.Value).ToArray();
                query = String.Join("&", strArray);
            }

            Exception lastException = null;
            // Any exception inside the attempt, including a non-success status, is caught below
            // and leads to another try until maxRequestRetries is reached.
            for (int tries = 1; tries <= this.maxRequestRetries; ++tries)
            {
                try
                {
                    // The URL is rebuilt on each attempt, so a base address chosen anew by
                    // SelectBaseUrl takes effect on the retry.
                    var requestUrl = BuildRequestUrl(endpointPath);
                    if (!String.IsNullOrEmpty(query))
                    {
                        requestUrl += "?" + query;
                    }

                    using (HttpClient httpClient = CreateHttpClient())
                    {
                        if (method == HttpMethod.Get)
                        {
                            HttpResponseMessage response = await httpClient.GetAsync(requestUrl);
                            if (response.IsSuccessStatusCode)
                            {
                                return await response.Content.ReadAsJsonAsync<TResponse>();
                            }

                            throw new Exception("Request error - StatusCode: " + response.StatusCode);
                        }

                        // POST sends the raw bytes as application/octet-stream and ignores the
                        // response body.
                        if (method == HttpMethod.Post)
                        {
                            ByteArrayContent content = new ByteArrayContent(data);
                            content.Headers.ContentType = new MediaTypeHeaderValue("application/octet-stream");
                            HttpResponseMessage response = await httpClient.PostAsync(requestUrl, content);
                            if (response.IsSuccessStatusCode)
                            {
                                return default;
                            }

                            throw new Exception("Request error - StatusCode: " + response.StatusCode);
                        }

                        // Setting tries to the maximum makes the catch skip the delay and ends the
                        // loop, so an unsupported method is thrown once and not retried.
                        tries = this.maxRequestRetries;
                        throw new Exception("Request error - unsupported HttpMethod");
                    }
                }
                catch (Exception ex)
                {
                    lastException = ex;
                    // No delay follows the final attempt; the loop ends and the stored exception
                    // is rethrown.
                    if (tries < this.maxRequestRetries)
                    {
                        await Task.Delay(DataServiceBase.requestRetryDelayMs);
                    }
                }
            }

            throw lastException;
        }

        /// <summary>
        /// Same retry and URL logic as RequestAsync, but a successful GET returns the body bytes
        /// wrapped in a MemoryStream, and a successful POST returns null.
        /// </summary>
        protected virtual async Task<Stream> RequestAsyncFileStream(
            HttpMethod method, string endpointPath, KeyValuePair<string, string>[] requestParams = null, byte[] data = null)
        {
            string query = null;
            if (requestParams != null)
            {
                string[] strArray = requestParams
                    .Select(requestParam => requestParam.Key + "=" + requestParam.Value).ToArray();
                query = String.Join("&", strArray);
            }

            Exception lastException = null;
            for (int tries = 1; tries <= this.maxRequestRetries; ++tries)
            {
                try
                {
                    var requestUrl = BuildRequestUrl(endpointPath);
                    if (!String.IsNullOrEmpty(query))
                    {
                        requestUrl += "?" + query;
                    }

                    using (HttpClient httpClient = CreateHttpClient())
                    {
                        if (method == HttpMethod.Get)
                        {
                            HttpResponseMessage response = await httpClient.GetAsync(requestUrl);
                            if (response.IsSuccessStatusCode)
                            {
                                return new MemoryStream(await response.Content.ReadAsByteArrayAsync());
                            }

                            throw new Exception("Request error - StatusCode: " + response.StatusCode);
                        }

                        if (method == HttpMethod.Post)
                        {
                            ByteArrayContent content = new ByteArrayContent(data);
                            content.Headers.ContentType = new MediaTypeHeaderValue("application/octet-stream");
                            HttpResponseMessage response = await httpClient.PostAsync(requestUrl, content);
                            if (response.IsSuccessStatusCode)
                            {
                                return default;
                            }

                            throw new Exception("Request error - StatusCode: " + response.StatusCode);
                        }

                        tries = this.maxRequestRetries;
                        throw new Exception("Request error - unsupported HttpMethod");
                    }
                }
                catch (Exception ex)
                {
                    lastException = ex;
                    if (tries < this.maxRequestRetries)
                    {
                        await Task.Delay(DataServiceBase.requestRetryDelayMs);
                    }
                }
            }

            throw lastException;
        }

        /// <summary>
        /// Posts the model to "databaseservice/callprog" and expects a JSON string back.
        /// </summary>
        public virtual async Task<string> CallProgAsync(CallProgRequestModel callProgModel)
        {
            return await CallProgRequestAsync<string>("databaseservice/callprog", callProgModel);
        }

        /// <summary>
        /// Asks the "files/{path}/filesize" endpoint for a size sent as JSON, with no retry. The
        /// path is URL-encoded so separators stay inside one segment, e.g. "C:\data\a.txt" becomes
        /// "C%3A%5Cdata%5Ca.txt".
        /// </summary>
        public virtual async Task<long> GetFileSizeAsync(string serverFilePath)
        {
            string parms = null;
            string requestPath = $"files/{WebUtility.UrlEncode(serverFilePath)}/filesize";

            try
            {
                var requestUrl = BuildRequestUrl(requestPath);
                // parms is always null here, so no query string is added.
                if (!String.IsNullOrEmpty(parms))
                {
                    requestUrl += "?" + parms;
                }

                using (HttpClient httpClient = CreateHttpClient())
                {
                    HttpResponseMessage response = await httpClient.GetAsync(requestUrl);
                    if (response.IsSuccessStatusCode)
                    {
                        return await response.Content.ReadAsJsonAsync<long>();
                    }

                    throw new Exception("Request error - StatusCode: " + response.StatusCode);
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

        /// <summary>
        /// Fetches the whole file in one attempt; the body is a Base64 string, the same form
        /// AsyncFileService.ReadFileAsync produces, and is decoded back to bytes.
        /// </summary>
        public virtual async Task<byte[]> GetFileAsync(string serverFilePath)
        {
            string parms = null;
            string requestPath = $"files/{WebUtility.UrlEncode(serverFilePath)}";

            try
            {
                var requestUrl = BuildRequestUrl(requestPath);
                if (!String.IsNullOrEmpty(parms))
                {
                    requestUrl += "?" + parms;
                }

                using (HttpClient httpClient = CreateHttpClient())
                {
                    HttpResponseMessage response = await httpClient.GetAsync(requestUrl);
                    if (response.IsSuccessStatusCode)
                    {
                        var fileContent = await response.Content.ReadAsStringAsync();
                        return Convert.FromBase64String(fileContent);
                    }

                    throw new Exception("Request error - StatusCode: " + response.StatusCode);
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

        /// <summary>
        /// Adds offset and length to the query only when one of them is positive, e.g. (10, 100)
        /// gives "?offset=10&amp;length=100", while (0, 0) requests the whole file like the
        /// overload above.
        /// </summary>
        public virtual async Task<byte[]> GetFileAsync(string serverFilePath, int offset, int length)
        {
            string parms = null;
            if (offset > 0 || length > 0)
            {
                parms = $"offset={offset}&length={length}";
            }

            string requestPath = $"files/{WebUtility.UrlEncode(serverFilePath)}";

            try
            {
                var requestUrl = BuildRequestUrl(requestPath);
                if (!String.IsNullOrEmpty(parms))
                {
                    requestUrl += "?" + parms;
                }

                using (HttpClient httpClient = CreateHttpClient())
                {
                    HttpResponseMessage response = await httpClient.GetAsync(requestUrl);
                    if (response.IsSuccessStatusCode)
                    {
                        var fileContent = await response.Content.ReadAsStringAsync();
                        return Convert.FromBase64String(fileContent);
                    }

                    throw new Exception("Request error - StatusCode: " + response.StatusCode);
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

        /// <summary>
        /// Uploads by posting JSON to "files" with the destination path and the bytes as Base64,
        /// one attempt, no response body read.
        /// </summary>
        public virtual async Task PostFileAsync(string serverFilePath, byte[] data)
        {
            string requestPath = "files";
            StringContent content = new StringContent(JsonConvert.SerializeObject(new FileFormModel
            {
                DestinationFilePath = serverFilePath, FileContent = Convert.ToBase64String(data)
            }), Encoding.UTF8, "application/json");

            try
            {
                var requestUrl = BuildRequestUrl(requestPath);
                using (HttpClient httpClient = CreateHttpClient())
                {
                    HttpResponseMessage response = await httpClient.PostAsync(requestUrl, content);
                    if (response.IsSuccessStatusCode)
                    {
                        return;
                    }

                    throw new Exception("Request error - StatusCode: " + response.StatusCode);
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

        public abstract Task<string> CallProgAsync(string progName, string progParams);
    }
}
