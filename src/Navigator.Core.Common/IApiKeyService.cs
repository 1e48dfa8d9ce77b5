/*
 * Contract for converting a server address to an API key and back.
 */
namespace Navigator.Core.Common
{
    public interface IApiKeyService
    {
        string GetServerAddress(string apiKey);

        string GetApiKey(string serverAddress);
    }
}
