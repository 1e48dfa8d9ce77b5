using Navigator.Packages.VehicleValuation.Cap.Models;
using System;
using System.Threading.Tasks;

namespace Navigator.Packages.VehicleValuation.Cap.Services
{
    /// <summary>
    /// Valuation of a vehicle by its CAP id, registration date and mileage.
    /// </summary>
    public interface ICapService
    {
        Task<CapValuationResult> GetValuationByCapIdAsync(int capId, string dataBase, DateTime regDate, int mileage);
    }
}
