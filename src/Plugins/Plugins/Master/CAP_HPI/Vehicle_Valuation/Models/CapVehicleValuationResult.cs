/*
 * Adds the looked-up CAP ID and the service's failure reason.
 */
namespace Plugins.Master.CAP_HPI.Vehicle_Valuation.Models
{
    public class CapVehicleValuationResult : UsedVehicleValuation
    {
        public int CapId { get; set; }

        public string FailReason { get; set; }
    }
}
