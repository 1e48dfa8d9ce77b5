using System.Threading.Tasks;
using Plugins.Master.CAP_HPI.Vehicle_Identification.Models;

namespace Plugins.Master.CAP_HPI.Vehicle_Identification.Services
{
    /// <summary>
    /// Every method takes the subscriber credentials and the database name on each call.
    /// </summary>
    public interface ICapHpiVehicleIdentificationService
    {
        /// <summary>
        /// Get a list of vehicle makes
        /// </summary>
        Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleMakesAsync(int subscriberId, string password, string database, bool justCurrentManufacturers, string bodyStyleFilter);

        /// <summary>
        /// Get a list of vehicle models
        /// </summary>
        Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleModelsAsync(int subscriberId, string password, string database, int manufacturerCode, bool manRanCodeIsMan, bool justCurrentModels, string bodyStyleFilter);

        /// <summary>
        /// Get a list of vehicle derivatives
        /// </summary>
        Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleDerivativesAsync(int subscriberId, string password, string database, int modCode, bool justCurrentDerivatives);

        /// <summary>
        /// Get a list of vehicle ranges
        /// </summary>
        Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleRangeAsync(int subscriberId, string password, string database, int manCode, bool justCurrentRanges, string bodyStyleFilter);

        /// <summary>
        /// Converts a CAP ID to a CAP code. This lookup is charged.
        /// </summary>
        Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleCapCodeFromCapIdAsync(int subscriberId, string password, string database, int capId);

        /// <summary>
        /// Converts a CAP code to a CAP ID. This lookup is charged.
        /// </summary>
        Task<CapHpiIdentificationServiceReference.CAPDataSetResult> GetVehicleCapIdFromCapCodeAsync(int subscriberId, string password, string database, string capCode);
    }
}
