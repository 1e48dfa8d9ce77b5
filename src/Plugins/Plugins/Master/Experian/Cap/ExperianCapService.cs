/*
 * Fetches a CAP trade valuation for a registration from the Experian SOAP client inherited from
 * ExperianService. It reuses the instance's one VehicleDataInput: it turns the CAP flag on and the
 * Glass flag off, sets mileage and VRM, then casts the average, below-average and clean trade
 * figures of the reply to decimal.
 */
using Plugins.Master.CAP_HPI.Vehicle_Valuation.Models;
using Plugins.Master.Experian.Glasses;
using ExperianAutomotiveService;
using System;
using System.Threading.Tasks;

namespace Plugins.Master.Experian.Cap
{
    public class ExperianCapService : ExperianService
    {
        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="userName"></param>
        /// <param name="password"></param>
        public ExperianCapService(string userName, string password) : base(userName, password)
        {
        }

        /// <summary>
        /// Get Cap valuation from Experian Services.
        /// </summary>
        /// <param name="regNo"></param>
        /// <param name="mileage"></param>
        /// <returns>CapVehicleValuationResult</returns>
        public async Task<CapVehicleValuationResult> GetCapValuationAsync(string regNo, string mileage)
        {
            // Both flags are written on every call because _input belongs to the instance, and
            // values from earlier calls stay until overwritten.
            _input.GlassVehicleValues = false;
            _input.CapVehicleValues = true;

            int reading = 0;
            // Mileage that does not parse as an int, such as "12k" or null, is sent as 0; "45000"
            // is sent as 45000.
            if (Int32.TryParse(mileage, out int mileageReading))
            {
                reading = mileageReading;
            }
            _input.CurrentMileage = reading;

            _input.VRM = regNo;

            // Calls the SOAP client directly, not through the virtual GetVehicleDataAsync.
            var response = await _mxinService.GetVehicleDataAsync(_input);

            return new CapVehicleValuationResult
            {
                Average = (decimal)response.CapTradeValuationDetails.ValueAvg,
                Below = (decimal)response.CapTradeValuationDetails.ValueBelowAvg,
                Clean = (decimal)response.CapTradeValuationDetails.ValueClean
            };
        }
    }
}
