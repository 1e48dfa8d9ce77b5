/*
 * Extends the general valuation contract with a lookup keyed by CAP id, database, registration
 * date and mileage, so a vehicle can be valued without its registration number.
 */
using Navigator.Core.Common.Abstractions;
using Plugins.Master.CAP_HPI.Vehicle_Valuation.Models;
using Plugins.Master.CAP_HPI.Vehicle_Valuation;
using Plugins.Master.Common;
using System;
using System.ServiceModel;
using System.ServiceModel.Channels;
using System.Threading.Tasks;

namespace Plugins.Master.CAP_HPI.Vehicle_Valuation.Services
{
    public interface ICapHpiVehicleValuationService : IValuationService
    {
        Task<CapVehicleValuationResult> GetValuationByCapIdAsync(int capId, string dataBase,
            DateTime regDate, int mileage);
    }
}
