/*
 * Exposes a REST data API through the ICoreDataService interface by forwarding each call to a
 * DataServiceApi built from connection settings. Every async member returns the api's task
 * unchanged, while GetFileSize is the one synchronous member.
 */
using Core.Services.DataService;
using Navigator.Core.Common;
using Navigator.Core.Data.DataService.Api;
using System.Threading.Tasks;

namespace ClientApi.Transport.Rest
{
    public class RestTransportDataService : ICoreDataService
    {
        readonly DataServiceApi _api;

        readonly ConnectionSettings _connectionSettings;

        /// <summary>
        /// Because the constructor is private, this is the only way to get an instance, and it
        /// builds the api from the same settings it stores.
        /// </summary>
        public static RestTransportDataService Create(ConnectionSettings settings)
        {
            var api = DataServiceApi.Create(settings);
            return new RestTransportDataService(settings, api);
        }

        private RestTransportDataService(ConnectionSettings settings, DataServiceApi api)
        {
            _connectionSettings = settings;
            _api = api;
        }

        public Task<string> CallProgAsync(string progName, string progParams)
        {
            return _api.CallProgAsync(progName, progParams);
        }

        public Task<byte[]> GetFileAsync(string serverFilePath)
        {
            return _api.GetFileAsync(serverFilePath);
        }

        /// <summary>
        /// Offset and length are not checked here and reach the api as given.
        /// </summary>
        public Task<byte[]> GetFileAsync(string serverFilePath, int offset, int length)
        {
            return _api.GetFileAsync(serverFilePath, offset, length);
        }

        /// <summary>
        /// Blocks the calling thread until the async size request completes, using
        /// AsyncUtility.RunSync.
        /// </summary>
        public long GetFileSize(string serverFilePath)
        {
            return AsyncUtility.RunSync(() => _api.GetFileSizeAsync(serverFilePath));
        }

        public Task<long> GetFileSizeAsync(string serverFilePath)
        {
            return _api.GetFileSizeAsync(serverFilePath);
        }

        public Task PostFileAsync(string serverFilePath, byte[] data)
        {
            return _api.PostFileAsync(serverFilePath, data);
        }
    }
}
