/*
 * Declares asynchronous lookups that step from makes to models to derivatives, plus range lookup
 * and conversion between a CAP id and a CAP code. Every call repeats the subscriber id, password
 * and database, so credentials travel with each request instead of being set once on the service.
 */
using CapHpiIdentificationServiceReference;
using System.ServiceModel;
using System.ServiceModel.Channels;
using System.Threading.Tasks;

namespace Plugins.Master.CAP_HPI.Vehicle_Identification.Services
{
    public interface ICapHpiVehicleIdentificationService
    {
        Task<CAPDataSetResult> GetVehicleMakesAsync(int subscriberId, string password, string database,
            bool justCurrentManufacturers, string bodyStyleFilter);
        /// <summary>
        /// Takes the manufacturerCode from the make results and narrows them to models, optionally
        /// to current ones and a body style.
        /// </summary>
        Task<CAPDataSetResult> GetVehicleModelsAsync(int subscriberId, string password, string database,
            int manufacturerCode, bool manRanCodeIsMan, bool justCurrentModels, string bodyStyleFilter);
        Task<CAPDataSetResult> GetVehicleDerivativesAsync(int subscriberId, string password, string database,
            int modCode, bool justCurrentDerivatives);
        Task<CAPDataSetResult> GetVehicleRangeAsync(int subscriberId, string password, string database, int manCode,
            bool justCurrentRanges, string bodyStyleFilter);
        /// <summary>
        /// These two form an inverse pair: an integer capId maps to its code, and a string capCode
        /// maps back to its id.
        /// </summary>
        Task<CAPDataSetResult> GetVehicleCapCodeFromCapIdAsync(int subscriberId, string password, string database, int capId);
        Task<CAPDataSetResult> GetVehicleCapIdFromCapCodeAsync(int subscriberId, string password, string database, string capCode);
    }
}
