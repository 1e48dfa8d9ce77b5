/*
 * Holds four decimal valuation figures for a used vehicle, as returned by
 * IValuationService.GetVehicleValuationAsync.
 */
namespace Navigator.Packages.VehicleValuation.Core.Models
{
    public class UsedVehicleValuation
    {
        public decimal Retail { get; set; }

        public decimal Clean { get; set; }

        public decimal Average { get; set; }

        public decimal Below { get; set; }
    }
}
