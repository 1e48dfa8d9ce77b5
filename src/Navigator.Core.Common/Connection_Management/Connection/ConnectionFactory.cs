/*
 * Builds connection settings from a settings file that the constructor reads once. The legacy path
 * turns the file's lines into a ConnectionSettings and picks a random web server when the secure
 * flag is set. The discovery path sends the host part of the first line to a discovery URI and
 * maps the single JSON record returned to TransportSettings. Every discovery failure yields null
 * rather than an exception.
 */
using Navigator.Core.Common.Helpers;
using System;
using System.IO;
using System.Linq;
using System.Net.Http;
using System.Net.Http.Headers;

namespace Navigator.Core.Common.Connection_Management.Connection
{
    public class ConnectionFactory : IDisposable
    {
        private readonly string _discoveryUri;
        private bool _disposedValue;
        private readonly string[] _iniFileData;

        /// <summary>
        /// Construction fails with an ArgumentNullException when the settings file is missing, so
        /// no factory exists without file data.
        /// </summary>
        public ConnectionFactory(string discoveryUri)
        {
            _discoveryUri = discoveryUri;
            _iniFileData = ReadIniFile();
        }

        private string[] ReadIniFile()
        {
            var iniFileLocation = FolderHelper.IniFileLocation;
            if (File.Exists(iniFileLocation))
            {
                return File.ReadAllText(iniFileLocation).Split(new string[] { Environment.NewLine }, StringSplitOptions.None);
            }

            throw new ArgumentNullException("Settings file - Check settings file");
        }

        #region Connection Method Two - Legacy using .ini file

        public void ConnectUsingFallBack()
        {
        }

        #endregion Connection Method Two - Legacy using .ini file

        private ConnectionSettings GetLegacyConnectionSettings()
        {
            // Settings File Data Location
            // Line 1 - Server host name or IP address
            // Line 2 - Is Secure

            var returnSetting = new ConnectionSettings();
            returnSetting.IsStaging = false;
            returnSetting.IsSecure = false;
            // Assigning the name also sets ApiKey; the first line is used untrimmed.
            returnSetting.DmsServerName = _iniFileData[0];

            // Secure mode is on only when a second line trims to exactly "1"; a missing line
            // leaves it off.
            if (_iniFileData.Length >= 2 && _iniFileData[1].Trim() == "1")
            {
                returnSetting.IsSecure = true;
            }

            if (returnSetting.IsSecure)
            {
                returnSetting.WebserverQty = returnSetting.DefaultWebserverQty;
                // With the default quantity this picks a server number from 1 to 3; non-secure
                // settings keep both values at 0.
                returnSetting.SelectedWebServer = RandomNumber(returnSetting.WebserverQty);

                // The fourth line is read only in secure mode, and the third line is never read
                // here.
                if (_iniFileData.Length > 3)
                {
                    // Staging when line 4 trims to "1" or to "true"; anything else, including a
                    // blank line, leaves it off.
                    var stagingValue = _iniFileData[3].Trim();
                    returnSetting.IsStaging = stagingValue == "1" || (bool.TryParse(stagingValue, out var isStaging) && isStaging);
                }
            }

            returnSetting.Transport = new TransportSettings
            {
                UsesTransportFactory = false
            };

            return returnSetting;
        }

        #region Connection Method Three - Using Discovery Service and our Load Balancing Data

        public TransportSettings DoHandShake()
        {
            // Only the text before the first dot is sent, so "host.domain" becomes "host".
            var hostName = _iniFileData[0];
            hostName = hostName.Split('.')[0];
            return GetConnectionTypeUsingDiscovery(hostName);
        }

        #endregion Connection Method Three - Using Discovery Service and our Load Balancing Data

        #region Connection Method Four - Legacy using .ini file for dms server name

        /// <summary>
        /// Returns the file-based settings without any discovery call, marked as not using the
        /// transport factory.
        /// </summary>
        public IConnectionSettings DoHandShakeUsingFallBack()
        {
            var handshakeSettings = GetLegacyConnectionSettings();
            handshakeSettings.Transport = new TransportSettings { UsesTransportFactory = false };
            return handshakeSettings;
        }

        #endregion Connection Method Four - Legacy using .ini file for dms server name

        /// <summary>
        /// Web servers are numbered from 1, so the result is 1..n inclusive: 1..3 for the default
        /// of 3.
        /// </summary>
        private int RandomNumber(int n)
        {
            // The seed is the current millisecond, 0 to 999, so two calls within the same
            // millisecond pick the same server.
            var generator = new Random(DateTime.Now.Millisecond);
            return generator.Next(1, n + 1);
        }

        public string GetServerNameFromIniFile()
        {
            return _iniFileData[0];
        }

        private TransportSettings GetConnectionTypeUsingDiscovery(string serverName)
        {
            try
            {
                using (var client = new HttpClient
                {
                    BaseAddress = new Uri(_discoveryUri)
                })
                {
                    client.DefaultRequestHeaders.Accept.Clear();
                    client.DefaultRequestHeaders.Accept.Add(new MediaTypeWithQualityHeaderValue("application/json"));
                    // The request URI is the discovery URI plus "?name=" and the host name, run
                    // synchronously through AsyncUtility.
                    var response = AsyncUtility.RunSync(async () => await client.GetAsync($"?name={serverName}"));
                    if (response.IsSuccessStatusCode)
                    {
                        var responseString = AsyncUtility.RunSync(async () => await response.Content.ReadAsStringAsync());
                        var jsonSerializerSettings = new System.Text.Json.JsonSerializerOptions
                        {
                            PropertyNameCaseInsensitive = true
                        };

                        var json = System.Text.Json.JsonSerializer.Deserialize<System.Collections.Generic.List<ConnectionTypeModel>>(responseString, jsonSerializerSettings);
                        // The body must be a JSON array, matched case-insensitively to the
                        // lowercase model properties. Single throws unless the array holds exactly
                        // one record, and that error, bad JSON or a network error all end in the
                        // catch with null.
                        return json.Single().AsTransportSettings();
                    }

                    // A non-success status also returns null, so callers cannot tell it apart from
                    // a thrown failure.
                    return null;
                }
            }
            catch (Exception)
            {
                return null;
            }
        }

        /// <summary>
        /// Only records that disposal happened; the factory keeps nothing to release, because each
        /// HttpClient is disposed inside its own call.
        /// </summary>
        protected virtual void Dispose(bool disposing)
        {
            if (!_disposedValue)
            {
                _disposedValue = true;
            }
        }

        public void Dispose()
        {
            // Do not change this code. Put cleanup code in 'Dispose(bool disposing)' method
            Dispose(disposing: true);
            GC.SuppressFinalize(this);
        }
    }
}
