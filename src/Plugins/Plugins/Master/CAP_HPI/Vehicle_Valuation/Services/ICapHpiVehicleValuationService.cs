using System.Threading.Tasks;
using Plugins.Master.CAP_HPI.Vehicle_Valuation.Models;

namespace Plugins.Master.CAP_HPI.Vehicle_Valuation.Services
{
    /// <summary>
    /// CAP ID valuations need a registration date and mileage, because the value depends on the
    /// vehicle's age and use.
    /// </summary>
    public interface ICapHpiVehicleValuationService : Plugins.Master.Common.IValuationService
    {
        /// <summary>
        /// Get the valuation by vehicle CAP ID
        /// </summary>
        Task<CapVehicleValuationResult> GetValuationByCapIdAsync(int capId, string dataBase, System.DateTime regDate, int mileage);
    }
}
