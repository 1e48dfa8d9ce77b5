/*
 * Holds one connection's settings; assigning the server name also recomputes ApiKey from it
 * through ApiKeyService.
 */
namespace Navigator.Core.Common
{
    public class ConnectionSettings : IConnectionSettings
    {
        private string _dmsServerName;

        public int DefaultWebserverQty { get; set; } = 3;
        public string DmsServerName
        {
            get => _dmsServerName;
            // ApiKey set before the server name is overwritten here, and a null name throws inside
            // GetApiKey.
            set
            {
                _dmsServerName = value;
                var apiKeyService = new ApiKeyService();
                ApiKey = apiKeyService.GetApiKey(value);
            }
        }

        public bool IsSecure { get; set; }

        public int WebserverQty { get; set; }

        public int SelectedWebServer { get; set; }

        public bool IsStaging { get; set; }

        public string BaseUrl { get; set; }

        public string ApiKey { get; set; }

        public TransportSettings Transport { get; set; }
    }
}
