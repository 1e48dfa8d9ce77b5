/*
 * Prepares an injected HttpClient for HMRC calls. It picks the base address, sets the versioned
 * JSON Accept type and adds each fraud prevention header from the config, then exposes the client
 * through Client.
 */
using Navigator.Plugins.Hmrc.Configuration;
using System;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Web;

namespace Navigator.Plugins.Hmrc
{
    public class HmrcClient
    {
        #region Properties
        public HttpClient Client { get; private set; }

        private readonly HmrcConfig _config;
        #endregion

        #region Constructors

        public HmrcClient(HttpClient client, HmrcConfig config)
        {
            var baseUrl = "https://api.service.hmrc.gov.uk";
            _config = config;

            // Precedence: a non-empty ApiBaseUrl wins over the sandbox flag, which wins over the
            // live host.
            if (config.IsSandbox)
            {
                baseUrl = "https://test-api.service.hmrc.gov.uk";
            }
            if (!string.IsNullOrEmpty(config.ApiBaseUrl))
            {
                baseUrl = config.ApiBaseUrl;
            }

            client.BaseAddress = new Uri(baseUrl);
            SetHeaders(client);
        }
        #endregion

        #region Private Methods

        private void SetHeaders(HttpClient client)
        {
            client.DefaultRequestHeaders.Accept.Add(new MediaTypeWithQualityHeaderValue("application/vnd.hmrc.1.0+json"));

            //add fraud prevention headers to the headers of the requests
            foreach (var fraudHeader in _config.FraudHeaders)
            {
                // Values are URL-encoded, so characters such as spaces reach HMRC in encoded form.
                client.DefaultRequestHeaders.Add(fraudHeader.Key, HttpUtility.UrlEncode(fraudHeader.Value));
            }

            // Client is assigned only after all headers are in place.
            Client = client;
        }

        #endregion
    }
}
