/*
 * Async wrapper over a SOAP client for vehicle identification lookups. Each method passes its
 * arguments unchanged to one client call and returns the CAPDataSetResult as received, with no
 * checking or mapping. Credentials and database go in with every call rather than being held by
 * the instance. Only the two CAP code and CAP ID conversions call LogUsageAsync, after the SOAP
 * call returns, so the make, model, range and derivative lists leave no usage record.
 */
using System.Threading.Tasks;
using Plugins.Master.Common.Tracking;
using Plugins.Master.CAP_HPI.Common;

namespace Plugins.Master.CAP_HPI.Vehicle_Identification.Services
{
    public class CapHpiVehicleIdentificationService : TrackableBase, ICapHpiVehicleIdentificationService
    {
        private readonly CapHpiIdentificationServiceReference.CapVehiclesSoapClient _client;

        public CapHpiVehicleIdentificationService(
            string trackingBaseAddress,
            string customerName)
            :base(trackingBaseAddress, customerName)
        {
            // TrackableBase.LogUsageAsync sends this Name as the first log parameter, so it labels
            // every usage entry from this service.
            Name = "CapHpiVehicleIdentification";

            // One client is built per service instance with the SOAP 1.2 endpoint configuration,
            // and all six methods share it.
            _client = new CapHpiIdentificationServiceReference.CapVehiclesSoapClient(CapHpiIdentificationServiceReference.CapVehiclesSoapClient.EndpointConfiguration.CapVehiclesSoap12);
        }

        public async Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleMakesAsync(int subscriberId, string password, string database, bool justCurrentManufacturers, string bodyStyleFilter)
        {
            // Not followed by LogUsageAsync, unlike the CAP code and CAP ID conversions below.
            var result = await _client.GetCapManAsync(subscriberId, password, database, justCurrentManufacturers, bodyStyleFilter);

            return result;
        }

        public async Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleModelsAsync(int subscriberId, string password, string database, int manufacturerCode, bool manRanCodeIsMan, bool justCurrentModels, string bodyStyleFilter)
        {
            var result = await _client.GetCapModAsync(subscriberId, password, database, manufacturerCode, manRanCodeIsMan, justCurrentModels, bodyStyleFilter);

            return result;
        }

        public async Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleDerivativesAsync(int subscriberId, string password, string database, int modCode, bool justCurrentDerivatives)
        {
            var result = await _client.GetCapDerAsync(subscriberId, password, database, modCode, justCurrentDerivatives);

            return result;
        }

        public async Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleRangeAsync(int subscriberId, string password, string database, int manCode, bool justCurrentRanges, string bodyStyleFilter)
        {
            var result = await _client.GetCapRangeAsync(subscriberId, password, database, manCode, justCurrentRanges, bodyStyleFilter);

            return result;
        }

        public async Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleCapCodeFromCapIdAsync(int subscriberId, string password, string database, int capId)
        {
            var result = await _client.GetCapcodeFromCapidAsync(subscriberId, password, database, capId);

            // Runs only after the SOAP call has completed. If that call throws, the exception
            // propagates and nothing is logged. Any returned result is logged, whatever it
            // contains.
            await LogUsageAsync();

            return result;
        }

        public async Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleCapIdFromCapCodeAsync(int subscriberId, string password, string database, string capCode)
        {
            var result = await _client.GetCapidFromCapcodeAsync(subscriberId, password, database, capCode);

            // Same order as the conversion above: first the lookup, then the usage log, then the
            // result.
            await LogUsageAsync();

            return result;
        }
    }
}
