/*
 * Looks up a registration through the Experian SOAP service and turns the reply into
 * VehicleDetails, asking the DMS for a model code along the way. VrmLookupAsync sends a freshly
 * built input, maps the reply's VehicleRegistration field by field, and BuildModelCode posts
 * eleven of those fields to a DMS routine and joins the first eight columns of its first row with
 * dots. Usage is logged after each lookup, whether or not Experian replied.
 */
using Navigator.Core.Common;
using Plugins.Master.Common;
using Plugins.Master.Common.Tracking;
using Plugins.Master.VRMLookup.Common;
using Plugins.Master.VRMLookup.Common.Models;
using Plugins.Master.VRMLookup.Experian;
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace Plugins.Master.VRMLookup.Experian
{
    /// <summary>
    /// Provides VRM look ups through Experian services.
    /// </summary>
    public sealed class ExperianVrmLookupService : TrackableBase, IVrmLookupService
    {
        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="baseAddress"></param>
        /// <param name="customerName"></param>
        public ExperianVrmLookupService(string baseAddress, string customerName) : base(baseAddress, customerName)
        {
            Name = "ExperianVrmLookup";
            // The client is built with the SOAP 1.2 endpoint configuration and no explicit
            // address, so the address comes from the client's endpoint configuration.
            _experianWsClient = new ExperianVrmLookupServiceReference.MXINLiteSoapClient(ExperianVrmLookupServiceReference.MXINLiteSoapClient.EndpointConfiguration.MXINLiteSoap12);
            _dmsService = new DmsService();
        }

        /// <summary>
        /// Experian webservice client
        /// </summary>
        private readonly ExperianVrmLookupServiceReference.MXINLiteSoapClient _experianWsClient;

        /// <summary>
        /// Dms Service via SOAP
        /// </summary>
        private readonly DmsService _dmsService;

        /// <summary>
        /// Get vehicle details from Experian services.
        /// </summary>
        /// <param name="serverAddress"></param>
        /// <param name="vrm"></param>
        /// <returns>Task of VehicleDetails</returns>
        public async Task<VehicleDetails> VrmLookupAsync(string serverAddress, string vrm)
        {
            // An empty VehicleDetails is returned when Experian gives no reply.
            var vehicleDetails = new VehicleDetails();

            var responseData = await _experianWsClient.GetVehicleDataAsync(BuildVehicleDataInput(vrm));
            if (responseData != null)
            {
                // The model code is fetched inside this call, so one lookup makes two remote
                // calls: Experian first, then the DMS.
                vehicleDetails = await BuildVehicleDetails(serverAddress, responseData.Body.GetVehicleDataResult.VehicleRegistration);
            }

            // Runs after a null reply too, so every lookup that completes is logged; an exception
            // thrown earlier skips it.
            await LogUsageAsync();

            return vehicleDetails;
        }

        /// <summary>
        /// Build vehicle details out of Excerian vehicle registration data.
        /// </summary>
        /// <param name="serverAddress"></param>
        /// <param name="data"></param>
        /// <returns>Task of Vehicle details</returns>
        private async Task<VehicleDetails> BuildVehicleDetails(string serverAddress, ExperianVrmLookupServiceReference.VehicleRegistration data)
        {
            var vehicleDetails = new VehicleDetails()
            {
                Vrm = data.VRM,
                Make = data.Make,
                Model = data.Model,
                EngineCapacity = data.EngineCapacity,
                EngineType = data.Fuel,
                Transmission = data.Transmission,
                YearOfManufacture = data.YearOfManufacture,
                VinNumber = data.VINSerialNumber,
                EngineNumber = data.EngineNumber,
                DateFirstRegistered = data.DateFirstRegistered,
                Colour = data.Colour,
                DoorPlan = data.DoorPlan,
                ModelCode = await BuildModelCode(serverAddress, data),
            };
            return vehicleDetails;
        }

        /// <summary>
        /// Build model code out of vehicle registration data.
        /// </summary>
        /// <param name="serverAddress"></param>
        /// <param name="data"></param>
        /// <returns></returns>
        private async Task<string> BuildModelCode(string serverAddress, ExperianVrmLookupServiceReference.VehicleRegistration data)
        {
            // Build data that will be sent to server routine
            var routineParams = new List<string>
             {
                 data.VRM,
                 data.Make,
                 data.Model,
                 data.EngineCapacity.ToString(),
                 data.Fuel,
                 data.Transmission,
                 data.YearOfManufacture.ToString(),
                 data.VINSerialNumber,
                 data.EngineNumber,
                 data.DateFirstRegistered.Day.ToString("00") + "/" + data.DateFirstRegistered.Month.ToString("00") + "/" + data.DateFirstRegistered.Year.ToString("0000"),
                 data.Colour
             };

            // DmsService appends these eleven values after the routine name in list order; the
            // date is sent zero-padded as day/month/year, so 5 March 2015 becomes "05/03/2015".
            var modelCodeData = await _dmsService.CallServerRoutineAsync(serverAddress, ServerRoutines.GetVehicleModelCodeFromVrmData, routineParams);
            // The code is columns 1 to 8 of row 1 joined with dots, so it always has seven
            // separators; cells A to H give "A.B.C.D.E.F.G.H".
            return modelCodeData.DmsData(row: 1, column: 1) + "." +
                    modelCodeData.DmsData(row: 1, column: 2) + "." +
                    modelCodeData.DmsData(row: 1, column: 3) + "." +
                    modelCodeData.DmsData(row: 1, column: 4) + "." +
                    modelCodeData.DmsData(row: 1, column: 5) + "." +
                    modelCodeData.DmsData(row: 1, column: 6) + "." +
                    modelCodeData.DmsData(row: 1, column: 7) + "." +
                    modelCodeData.DmsData(row: 1, column: 8);
        }

        /// <summary>
        /// Builds data to be sent to experian services.
        /// </summary>
        /// <param name="vrm"></param>
        /// <returns>VehicleDataInput</returns>
        private ExperianVrmLookupServiceReference.VehicleDataInput BuildVehicleDataInput(string vrm)
        {
            // Each call builds a new input, so no request state is shared between lookups;
            // valuations and the mileage check are off, while performance, dimension, plate change
            // and technical data are requested. Credentials are set here rather than passed in.
            return new ExperianVrmLookupServiceReference.VehicleDataInput
            {
                IsLive = true,
                VRM = vrm,
                MileageCheckRequired = false,
                GlassVehicleValues = false,
                CapVehicleValues = false,
                PerformanceAndConsumptionData = true,
                WeightAndDimensionsData = true,
                PlateChanges = true,
                EngineAndTechnicalData = true,
                Username = "YOUR_USERNAME",
                Password = "YOUR_PASSWORD"
            };
        }
    }
}
