/*
 * Declares the shared valuation call, which takes a registration number and mileage plus an
 * optional dictionary of extra named parameters that defaults to null.
 */
using System.Collections.Generic;
using System.Threading.Tasks;
using Plugins.Master.CAP_HPI.Vehicle_Valuation.Models;

namespace Plugins.Master.Common
{
    public interface IValuationService
    {
        Task<CapVehicleValuationResult> GetVehicleValuationAsync(string registrationNumber, int mileage,
            Dictionary<string, object> additionalParams = null);
    }
}
