using Navigator.Core.Common;
using Plugins.Master.Common;
using Plugins.Master.Common.Tracking;
using Plugins.Master.VRMLookup.Common;
using Plugins.Master.VRMLookup.Common.Models;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;

namespace Plugins.Master.VRMLookup.Solvatix
{
    /// <summary>
    /// Provides vrm lookup through Solvatix, using dms services.
    /// </summary>
    public sealed class SolvaTixVrmLookupService : TrackableBase, IVrmLookupService
    {
        /// <summary>
        /// Contstructor, sets plugin name, declares and initialises dependant services.
        /// </summary>
        /// <param name="baseAddress"></param>
        /// <param name="customerName"></param>
        public SolvaTixVrmLookupService(string baseAddress, string customerName): base(baseAddress, customerName)
        {
            Name = "SolvaTixVrmLookup";
            _dmsService = new DmsService();
        }

        /// <summary>
        /// DMS service
        /// </summary>
        private readonly DmsService _dmsService;

        /// <summary>
        /// Get vehicle details from Solvatix for a given vrm
        /// </summary>
        /// <param name="serverAddress"></param>
        /// <param name="vrm"></param>
        /// <returns>Vehicle details</returns>
        public async Task<VehicleDetails> VrmLookupAsync(string serverAddress, string vrm)
        {
            var vehicleDetails = new VehicleDetails();

            // The Solvatix routine takes only the registration as its single parameter.
            var routineParams = new List<string> { vrm };
            var response = await _dmsService.CallServerRoutineAsync(serverAddress, ServerRoutines.GetSolvaTixVehicleData, routineParams);
            // An empty reply leaves every field at its default rather than failing.
            if (!response.DmsData().IsNullOrEmpty())
            {
                vehicleDetails = BuildVehicleDataFromSolvaTix(response);
            }
            
            await LogUsageAsync();

            return vehicleDetails;
        }

        /// <summary>
        /// Build vehicle details from data received in Solvatix look up.
        /// </summary>
        /// <param name="data"></param>
        /// <returns></returns>
        private VehicleDetails BuildVehicleDataFromSolvaTix(List<string[]> data)
        {
            // Rows are positional: row 1 is the registration, rows 2 to 12 are single values, and
            // row 13 holds the eight model-code columns. Any change to the routine's output order
            // shifts these fields.
            return new VehicleDetails
            {
                Vrm = data.DmsData(),
                Make = data.DmsData(row: 2),
                Model = data.DmsData(row: 3),
                EngineCapacity = data.DmsData(row: 4).ToInt(),
                EngineType = data.DmsData(row: 5),
                Transmission = data.DmsData(row: 6),
                BodyStyle = data.DmsData(row: 7),
                YearOfManufacture = data.DmsData(row: 8).ToInt(),
                VinNumber = data.DmsData(row: 9),
                EngineNumber = data.DmsData(row: 10),
                DateFirstRegistered = data.DmsData(row: 11).ToDateTime(),
                Colour = data.DmsData(row: 12),
                ModelCode = $"{ data.DmsData(row: 13, column: 1)}." +
                                $"{data.DmsData(row: 13, column: 2)}." +
                                $"{data.DmsData(row: 13, column: 3)}." +
                                $"{data.DmsData(row: 13, column: 4)}." +
                                $"{data.DmsData(row: 13, column: 5)}." +
                                $"{data.DmsData(row: 13, column: 6)}." +
                                $"{data.DmsData(row: 13, column: 7)}." +
                                $"{data.DmsData(row: 13, column: 8)}"
            };
        }
    }
}
