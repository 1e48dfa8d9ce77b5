/*
 * Values a used vehicle through a SOAP valuation client, either by registration number or by CAP
 * ID with a database, registration date and mileage. Both paths follow one sequence: make the SOAP
 * call, return only FailReason if it is set, otherwise log usage and copy the four Valuation
 * amounts and the CAP ID into a new CapVehicleValuationResult. Subscriber ID and password come
 * from the CapCredentials held by the instance, so callers never supply them. Usage is recorded
 * only for valuations that succeed.
 */
using Plugins.Master.CAP_HPI.Common;
using Plugins.Master.CAP_HPI.Vehicle_Valuation.Models;
using System;
using System.Collections.Generic;
using System.Threading.Tasks;
using Plugins.Master.Common.Tracking;

namespace Plugins.Master.CAP_HPI.Vehicle_Valuation.Services
{
    /// <summary>
    /// IValuationService is listed both directly and through ICapHpiVehicleValuationService, which
    /// already extends it.
    /// </summary>
    public class CapHpiVehicleValuationService : TrackableBase, ICapHpiVehicleValuationService, Plugins.Master.Common.IValuationService
    {
        /// <summary>
        /// Held for the life of the instance and sent with every SOAP call.
        /// </summary>
        private readonly CapCredentials _capCredentials;
        private readonly CapHpiValuationServiceReference.CAPVRMSoap _capSoapClient;

        public CapHpiVehicleValuationService(
            CapCredentials capCredentials,
            string trackingBaseAddress,
            string customerName)
            : base(trackingBaseAddress, customerName)
        {
            Name = "CapHpiVehicleValuation";
            _capCredentials = capCredentials;

            // One SOAP 1.2 client per instance, shared by both valuation paths.
            _capSoapClient = new CapHpiValuationServiceReference.CAPVRMSoapClient(CapHpiValuationServiceReference.CAPVRMSoapClient.EndpointConfiguration.CAPVRMSoap12);
        }

        /// <summary>
        /// Explicit interface implementation, so this method can only be reached through an
        /// ICapHpiVehicleValuationService reference. A failed lookup returns only FailReason and is
        /// not logged, as in GetVehicleValuationAsync.
        /// </summary>
        async Task<CapVehicleValuationResult> ICapHpiVehicleValuationService.GetValuationByCapIdAsync(
            int capId,
            string dataBase,
            DateTime regDate,
            int mileage)
        {
            var capValuationResult = await _capSoapClient.CAPIDValuationAsync(
                _capCredentials.SubscriberId,
                _capCredentials.Password,
                dataBase, 
                capId,
                regDate,
                mileage,
                true);

            // A null or empty FailReason means success. A whitespace-only value counts as a
            // failure.
            if (capValuationResult.FailReason != null && capValuationResult.FailReason != "")
            {
                return new CapVehicleValuationResult
                {
                    FailReason = capValuationResult.FailReason
                };
            }

            await LogUsageAsync();

            // CapId comes from CAPIDLookup here, while the registration path reads it from
            // VRMLookup.
            return new CapVehicleValuationResult
            {
                Average = capValuationResult.Valuation.Average,
                Below = capValuationResult.Valuation.Below,
                Clean = capValuationResult.Valuation.Clean,
                Retail = capValuationResult.Valuation.Retail,

                CapId = capValuationResult.CAPIDLookup.CAPID
            };
        }

        public async Task<CapVehicleValuationResult> GetVehicleValuationAsync(
            string regNo,
            int mileage,
            Dictionary<string, object> additionalParams = null)
        {
            // This call takes no database argument, unlike the CAP ID path. additionalParams is
            // not passed to it.
            var capValuation = await _capSoapClient.VRMValuationAsync(
                _capCredentials.SubscriberId,
                _capCredentials.Password,
                regNo,
                mileage,
                true);

            // Same failure test as the CAP ID path. For example, FailReason "" falls through to
            // logging and mapping.
            if (capValuation.FailReason != null && capValuation.FailReason != "")
            {
                return new CapVehicleValuationResult
                {
                    FailReason = capValuation.FailReason
                };
            }

            // Runs only for a valuation that returns no failure reason.
            await LogUsageAsync();

            return new CapVehicleValuationResult
            {
                Average = capValuation.Valuation.Average,
                Below = capValuation.Valuation.Below,
                Clean = capValuation.Valuation.Clean,
                Retail = capValuation.Valuation.Retail,

                CapId = capValuation.VRMLookup.CAPID
            };
        }
    }
}
