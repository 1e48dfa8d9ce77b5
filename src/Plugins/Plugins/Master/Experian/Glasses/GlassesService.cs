/*
 * Fetches a Glass trade valuation for a registration from the inherited Experian SOAP client and
 * returns the basic and adjusted values as strings. It writes only VRM and mileage into the
 * instance's shared VehicleDataInput, so every other flag stays as the constructor or an earlier
 * call on the same instance left it.
 */
using Plugins.Master.Experian;
using ExperianAutomotiveService;
using System;
using System.Threading.Tasks;

namespace Plugins.Master.Experian.Glasses
{
    public class GlassesService : ExperianService
    {
        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="userName"></param>
        /// <param name="password"></param>
        public GlassesService(string userName, string password) : base(userName, password)
        {
        }

        /// <summary>
        /// Get Glasses valuation from Experian Services.
        /// </summary>
        /// <param name="regNo"></param>
        /// <param name="mileage"></param>
        /// <returns>GlassesModel</returns>
        public async Task<GlassesModel> GetGlassesValuationAsync(string regNo, string mileage)
        {
            _input.VRM = regNo;

            int reading = 0;
            // Unparseable mileage, null included, is sent as 0.
            if (Int32.TryParse(mileage, out int mileageReading))
            {
                reading = mileageReading;
            }
            _input.CurrentMileage = reading;

            // Goes through the virtual GetVehicleDataAsync, so a subclass override applies; the
            // decimals are formatted by ToString in the current culture.
            var response = await GetVehicleDataAsync(_input);
            return new GlassesModel
            {
                GlassesAdjusted = response.GlassTradeValuationDetails.AdjustedValue.ToString(),
                GlassesTrade = response.GlassTradeValuationDetails.ValueBasicTrade.ToString()
            };
        }
    }
}
