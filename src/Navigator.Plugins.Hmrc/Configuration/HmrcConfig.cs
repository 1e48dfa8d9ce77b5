using Navigator.Authentication.Oauth2;
using System.Collections.Generic;

namespace Navigator.Plugins.Hmrc.Configuration
{
    /// <summary>
    /// OAuth settings plus HMRC-specific options.
    /// </summary>
    public class HmrcConfig : OauthConfig
    {
        /// <summary>
        /// Fraud Headers to be sent along with hmrc requests.
        /// </summary>
        public IDictionary<string, string> FraudHeaders { get; private set; }

        /// <summary>
        /// Unique vat Reference no
        /// </summary>
        public string Vrn { get; private set; }

        /// <summary>
        /// If you want to interact with sandbox for testing purpose, please mark this as true.
        /// </summary>
        public bool IsSandbox { get; private set; }

        /// <summary>
        /// Address of the VAT API; when empty, the live or sandbox host is used.
        /// </summary>
        public string ApiBaseUrl { get; set; }

        /// <summary>
        /// Leaves Vrn null and IsSandbox false, so requests go to the live host.
        /// </summary>
        public HmrcConfig(IDictionary<string, string> fraudHeaders)
        {
            // HmrcClient iterates this collection, so it must not be null.
            FraudHeaders = fraudHeaders;
        }

        public HmrcConfig(IDictionary<string, string> fraudHeaders, string vrn, bool isSandBox = false)
        {
            FraudHeaders = fraudHeaders;
            Vrn = vrn;
            IsSandbox = isSandBox;
        }
    }
}
