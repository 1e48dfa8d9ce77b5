/*
 * Four valuation amounts; all stay 0 when a lookup fails.
 */
namespace Plugins.Master.CAP_HPI.Vehicle_Valuation.Models
{
    public class UsedVehicleValuation
    {
        public decimal Retail { get; set; }

        public decimal Clean { get; set; }

        public decimal Average { get; set; }

        public decimal Below { get; set; }
    }
}
