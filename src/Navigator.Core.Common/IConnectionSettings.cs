/*
 * Contract for the settings that ConnectionFactory builds and NavigatorSession stores: server,
 * security, web-server choice, staging, key, base URL and transport.
 */
namespace Navigator.Core.Common
{
    public interface IConnectionSettings
    {
        string DmsServerName { get; set; }

        bool IsSecure { get; set; }

        int WebserverQty { get; set; }

        int DefaultWebserverQty { get; set; }

        int SelectedWebServer { get; set; }

        bool IsStaging { get; set; }

        string ApiKey { get; set; }

        string BaseUrl { get; set; }

        TransportSettings Transport { get; set; }
    }
}
