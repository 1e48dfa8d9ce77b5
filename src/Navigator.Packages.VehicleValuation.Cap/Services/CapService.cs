/*
 * Values a used vehicle through the generated SOAP client, either by registration number and
 * mileage or by CAP id with database, registration date and mileage. The constructor builds one
 * client from the credentials' address. Both methods send the stored subscriber id and password.
 * Both throw VehicleValuationException with the service's FailReason when Success is false.
 * Otherwise they copy the four integer price bands into decimals on a CapValuationResult.
 */
using System;
using System.Collections.Generic;
using System.ServiceModel;
using Navigator.Packages.VehicleValuation.Cap.ConnectedServices.CapSoapService;
using Navigator.Packages.VehicleValuation.Cap.Models;
using Navigator.Packages.VehicleValuation.Core.Services;
using Navigator.Packages.VehicleValuation.Cap;
using Navigator.Packages.VehicleValuation.Core;
using Navigator.Packages.VehicleValuation.Core.Models;
using System.Threading.Tasks;

namespace Navigator.Packages.VehicleValuation.Cap.Services
{
    public class CapService: ICapService, IValuationService
    {
        private readonly CapCredentials _capCredentials;

        private readonly CAPVRMSoap _capSoapClient;

        public CapService(CapCredentials capCredentials)
        {
            _capCredentials = capCredentials;

            var address = new EndpointAddress(capCredentials.ServiceAddress);
            // An https address gets BasicHttpsBinding and any other scheme gets plain
            // BasicHttpBinding; the cast gives both branches of the conditional a common type.
            _capSoapClient = new CAPVRMSoapClient(address.Uri.Scheme == "https" ? new BasicHttpsBinding() : (System.ServiceModel.Channels.Binding)new BasicHttpBinding(), address);
        }

        /// <summary>
        /// Implemented explicitly, so it can be called only through an ICapService reference, not
        /// on a CapService variable.
        /// </summary>
        async Task<CapValuationResult> ICapService.GetValuationByCapIdAsync(int capId, string dataBase, DateTime regDate, int mileage) 
        {


            // A failed lookup raises VehicleValuationException with the service's fail reason.
            var apiResult = await _capSoapClient.CAPIDValuationAsync(_capCredentials.SubscriberId, _capCredentials.Password, dataBase, capId, regDate, mileage, true);
            if (!apiResult.Success)
                throw new VehicleValuationException(apiResult.FailReason);

            // Each integer band widens to decimal without loss, so a Retail of 8450 becomes 8450m.
            var result = new CapValuationResult
            {
                Average = (decimal)apiResult.Valuation.Average,
                Below = (decimal)apiResult.Valuation.Below,
                Clean = (decimal)apiResult.Valuation.Clean,
                Retail = (decimal)apiResult.Valuation.Retail,
                CapId = apiResult.CAPIDLookup.CAPID
            };

            return result;
        }

        /// <summary>
        /// Values by registration alone; the CapId returned comes from the response's VRM lookup
        /// section, not from the caller.
        /// </summary>
        public async Task<UsedVehicleValuation> GetVehicleValuationAsync(string regNo, int mileage, Dictionary<string, object> additionalParams = null)
        {
            var apiResult = await _capSoapClient.VRMValuationAsync(_capCredentials.SubscriberId, _capCredentials.Password, regNo, mileage, true);
            // The exception message is the service's FailReason, so the caller sees the service's
            // own explanation.
            if (!apiResult.Success)
                throw new VehicleValuationException(apiResult.FailReason);

            var result = new CapValuationResult
            {
                Average = (decimal)apiResult.Valuation.Average,
                Below = (decimal)apiResult.Valuation.Below,
                Clean = (decimal)apiResult.Valuation.Clean,
                Retail = (decimal)apiResult.Valuation.Retail,
                CapId = apiResult.VRMLookup.CAPID
            };

            return result;
        }
    }
}
