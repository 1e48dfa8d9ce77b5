/*
 * Carries a derivative id, first registration date text and odometer miles.
 */
namespace Plugins.Master.AutoTrader.API
{
    public class VehicleBaseUpdate
    {
        public string DerivativeId { get; set; }

        public string FirstRegistrationDate { get; set; }

        public int OdometerReadingMiles { get; set; }
    }
}
