/*
 * Wraps the CAP new-vehicle-data SOAP client. Each method sends the stored subscriber ID and
 * password plus fields taken from a NewVehicleDataRequest, and returns the service's
 * CAPDataSetResult unchanged. The constructor sets the tracking name and creates one SOAP client,
 * which every call reuses. Of the five methods, only the options-bundle lookup records usage
 * through LogUsageAsync.
 */
using System;
using System.Threading.Tasks;
using Plugins.Master.CAP_HPI.Common;
using Plugins.Master.CAP_HPI.New_Vehicle_Data.Models;
using CapHpiNewVehicleDataServiceReference;
using Plugins.Master.Common.Tracking;

namespace Plugins.Master.CAP_HPI.New_Vehicle_Data.Services
{
    public class CapHpiNewVehicleDataService : TrackableBase, ICapHpiNewVehicleDataService
    {
        private readonly CapCredentials _capCredentials;
        private readonly CapNvdSoap _capSoapClient;

        public CapHpiNewVehicleDataService(CapCredentials capCredentials, string trackingBaseAddress,
            string customerName) : base(trackingBaseAddress, customerName)
        {
            // This is the name under which TrackableBase records usage for this service.
            Name = "CapHpiNewVehicleData";
            _capCredentials = capCredentials;
            // Built once with the CapNvdSoap12 endpoint configuration and shared by every method,
            // so all calls go to the same endpoint.
            _capSoapClient =
                new CapNvdSoapClient(CapNvdSoapClient.EndpointConfiguration.CapNvdSoap12);
        }

        public async Task<CAPDataSetResult>
            GetNewVehicleOptionsBundleAsync(NewVehicleDataRequest request)
        {
            // The Include flags decide which sections the bundle returns, and DateFrom and
            // JustCurrent limit which records it includes.
            var result = await _capSoapClient.GetCapOptionsBundleAsync(_capCredentials.SubscriberId,
                _capCredentials.Password, request.Database, request.CapId, request.DateFrom, request.JustCurrent,
                request.IncludeDescriptions, request.IncludeOptions, request.IncludeRelationships,
                request.IncludePacks, request.IncludeTechnicals);

            // Usage is logged only after the SOAP call returns, so a call that throws is never
            // logged.
            await LogUsageAsync();
            return result;
        }

        public async Task<CAPDataSetResult>
            GetNewVehicleColoursAsync(NewVehicleDataRequest request)
        {
            return await _capSoapClient.GetColourTrimLinksAsync(_capCredentials.SubscriberId,
                _capCredentials.Password,
                request.Database, request.CapId, request.DateFrom,
                request.JustCurrent);
        }

        public async Task<CAPDataSetResult>
            GetNewVehicleP11DDataAsync(NewVehicleDataRequest request)
        {
            // P11D takes the three year values in place of DateFrom and JustCurrent, so a request
            // used here needs Year1 to Year3 set, and unset years are sent as 0.
            return await _capSoapClient.GetP11DDataAsync(_capCredentials.SubscriberId, _capCredentials.Password,
                request.Database, request.CapId, request.Year1, request.Year2, request.Year3);
        }

        public async Task<CAPDataSetResult>
            GetNewVehicleStandardEquipmentAsync(NewVehicleDataRequest request)
        {
            return await _capSoapClient.GetStandardEquipmentAsync(_capCredentials.SubscriberId,
                _capCredentials.Password,
                request.Database, request.CapId, request.DateFrom,
                request.JustCurrent);
        }

        public async Task<CAPDataSetResult>
            GetNewVehicleTechnicalDataAsync(NewVehicleDataRequest request)
        {
            return await _capSoapClient.GetTechnicalDataAsync(_capCredentials.SubscriberId, _capCredentials.Password,
                request.Database, request.CapId, request.DateFrom, request.JustCurrent);
        }
    }
}
