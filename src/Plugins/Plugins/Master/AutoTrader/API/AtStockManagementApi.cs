/*
 * Declares stock-management calls: vehicle lookups by registration with optional extra data sets,
 * advert creation, patching and search, image upload, and metric and valuation posts. Most calls
 * wrap their results in ResponseWrapper, while the combined lookup, metrics and valuation calls
 * return their payloads directly.
 */
using Plugins.Master.AutoTrader.API;
using Polly;
using Polly.Retry;
using Polly.Timeout;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Threading.Tasks;

namespace Plugins.Master.AutoTrader.API
{
    public interface IStockManagementApi
    {
        /// <summary>
        /// Every extra data set flag defaults to false, so each one must be asked for.
        /// </summary>
        Task<ResponseWrapper<VehicleData>> GetVehicleDataAsync(string registrationNumber, bool withMotTests = false,
            bool withFeatures = false, bool withBasicVehicleCheck = false,
            bool withFullVehicleCheck = false, bool withVehicleMetrics = false);

        Task<ResponseWrapper<VehicleAdvert>> PostAdvertAsync(VehicleAdvert vehicle);

        Task<ResponseWrapper<Image>> PostImageAsync(string imageId, byte[] image);

        Task<ResponseWrapper<VehicleAdvert>> PatchAdvertAsync(string externalStockId, VehicleAdvert vehicleAdvert);

        Task<ResponseWrapper<VehicleAdvertSearchResult>> GetAdvertAsync(VehicleAdvertSearchParameters parameters);

        Task<VehicleData> GetVehicleDataWithValuationAndMetricsAsync(string registrationNumber, string odometerReading);

        Task<VehicleUpdatedMetrics> PostVehicleMetricsAsync(VehicleBaseUpdate vehicleMetrics);

        Task<VehicleValuation> PostVehicleValuationAsync(VehicleBaseUpdate vehicleMetrics);
    }

    /// <summary>
    /// Three outcomes for an advert post, one of them NoUpdate.
    /// </summary>
    public enum PostAdvertStatus
    {
        Successful,
        Unsucessful,
        NoUpdate
    }
}
