/*
 * Adds the service's vehicle id from each lookup response to the core valuation figures.
 */
using Navigator.Packages.VehicleValuation.Core.Models;

namespace Navigator.Packages.VehicleValuation.Cap.Models
{
    public class CapValuationResult : UsedVehicleValuation
    {
        public int CapId { get; set; }
    }
}
