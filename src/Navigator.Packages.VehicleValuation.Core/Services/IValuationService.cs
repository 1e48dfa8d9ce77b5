using Navigator.Packages.VehicleValuation.Core.Models;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace Navigator.Packages.VehicleValuation.Core.Services
{
    /// <summary>
    /// Contract for valuation lookups by registration number and mileage; implementations are
    /// expected to signal failures with VehicleValuationException.
    /// </summary>
    public interface IValuationService
    {
        /// <summary>
        /// Gets the Used Valuation for the supplied Vehicle RegistrationNumber.
        /// </summary>
        /// <param name="regNo">The Vehicle Registration Number.</param>
        /// <param name="mileage">The Mileage of the vehicle.</param>
        /// <param name="additionalParams">Optional additional parameters.</param>
        /// <returns>Used valuation for the vehicle</returns>
        Task<UsedVehicleValuation> GetVehicleValuationAsync(string regNo, int mileage, Dictionary<string, object> additionalParams = null);
    }
}
